' Keeps a typed DataSet with one table, 740_063, whose rows are keyed by five columns: three short
' string keys, an archive code and an auto-incremented identity. Alongside the key are flag
' strings and integer columns. A new instance builds the columns in code. Deserialization instead
' rebuilds them from a stored XML schema and then binds each column field by name through
' InitVars. The table wraps row creation, lookup and enumeration, and each typed row reads and
' writes its cells through the table's column fields and helpers of its base class. Three setters
' check the value against an allowed list and show a message box instead of writing when the check
' fails.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_EnvTab.CLS_DIZ
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO

''' <summary>
''' Typed DataSet whose table is reached through the _740_063 property. The field behind that
''' property must be rebound by InitVars whenever the Tables collection is rebuilt, as in
''' deserialization and Clone. DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_063
    Inherits DataSetBase

    ''' <summary>
    ''' Runs when an instance is deserialized. The stored XmlSchema entry decides whether the table
    ''' is rebuilt from that schema or from code, and GetSerializationData then loads the serialized
    ''' data into whichever table results.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, _
                        ByVal context As StreamingContext)
        ' The XmlSchema entry must exist in info, or GetValue throws; a stored Nothing selects the
        ' InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' A scratch DataSet parses the schema text, so the table, DataSetName and
            ' EnforceConstraints can be read from it before this instance takes them.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The table built from a schema starts with no columns, because that constructor
            ' skips InitClass. Its columns arrive through the Merge below, and only then
            ' can InitVars bind the column fields.
            If Not ds.Tables("740_063") Is Nothing Then Tables.Add(New _740_063DataTable(ds.Tables("740_063")))
            ' The name and constraint setting come from the schema, not from the values InitClass
            ' would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the schema's columns and constraints into the table
            ' added above. Any other table in the schema is added too, as a plain DataTable that
            ' no typed field reaches. The scratch set holds no rows, so only schema is merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' If the schema had no 740_063 table, dt740_063 stays Nothing and the _740_063
            ' property returns Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches, after the table shape is in place, so the data always lands in
        ' built columns.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Used for new, empty instances; the whole schema comes from InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' The table is found by name, so this binds whichever instance the collection holds now. A
    ''' table of that name that is not a _740_063DataTable makes the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        dt740_063 = CType(Tables("740_063"), _740_063DataTable)
        If Not dt740_063 Is Nothing Then dt740_063.InitVars()
    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, the five-column key of the table is checked on every row add
    ''' or key change, and a duplicate raises a ConstraintException.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_063"
        EnforceConstraints = True
        dt740_063 = New _740_063DataTable
        Tables.Add(dt740_063)
    End Sub

    ''' <summary>
    ''' Returning False tells design-time serialization not to persist Tables, which the
    ''' constructors recreate themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same holds for Relations; this dataset defines none in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The match is on the exact runtime type, not on base types. Passing
    ''' GetType(_740_063DataTable) returns this dataset's table, while GetType(DataTableBase)
    ''' returns Nothing, because no table's type is exactly the base class. The first match wins,
    ''' and no match gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Tab As DataTable
        For Each Tab In Tables
            If Object.Equals(Tab.GetType, objtype) Then
                Return CType(Tab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Reference to the typed table. It is Nothing until InitClass or InitVars sets it, and it must
    ''' follow any change to Tables.
    ''' </summary>
    Private dt740_063 As _740_063DataTable
    Public ReadOnly Property _740_063() As _740_063DataTable
        Get
            Return dt740_063
        End Get
    End Property

    ''' <summary>
    ''' Without InitVars the clone's field would not point at the clone's own table, so _740_063 on
    ''' the clone would not give the right table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim new740_063 As ds740_063 = CType(MyBase.Clone, ds740_063)
        new740_063.InitVars()
        Return new740_063
    End Function

    ''' <summary>
    ''' Typed table 740_063. The parameterless constructor builds the columns and key in code. The
    ''' constructor taking a DataTable copies only the name, so its column fields stay Nothing until
    ''' columns arrive and InitVars runs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_063DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. They are read by the typed Column properties and, through those
        ''' properties, by every property of _740_063Row.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM1c1 As DataColumn
        Private dcM1c2 As DataColumn
        Private dcM1c3 As DataColumn
        Private dcM1c4 As DataColumn
        Private dcM1c5 As DataColumn
        Private dcM1c6 As DataColumn
        Private dcM1c7 As DataColumn
        Private dcProvenienza As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The properties set here belong to DataTableBase and match those of the other
        ''' constructor. A table rebuilt from a schema therefore carries the same database name,
        ''' schema, update order and namespace as one built in code.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_063")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only by the deserialization path of the dataset. InitClass is not called here, so
        ''' no columns or key constraint exist until the Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Called by the dataset's InitVars and by Clone. It must run before any typed row property
        ''' is read, since every row goes through these fields.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is by column name. A column absent from the schema leaves its
            ' field Nothing.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_M = Columns("Calc_M")
            dcM1c1 = Columns("M1c1")
            dcM1c2 = Columns("M1c2")
            dcM1c3 = Columns("M1c3")
            dcM1c4 = Columns("M1c4")
            dcM1c5 = Columns("M1c5")
            dcM1c6 = Columns("M1c6")
            dcM1c7 = Columns("M1c7")
            dcProvenienza = Columns("Provenienza")
            dcProCodFis = Columns("ProCodFis")
            dcProStato = Columns("ProStato")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here is the column order of every row. MaxLength limits string length, so
        ''' assigning a seven-character string to DatVar, whose limit is 6, fails with an
        ''' ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' PK is an extended property carried with the column, not a constraint. The enforced
            ' key is the constraint at the end of InitClass, which also includes Sys_NumArc and
            ' Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' The row setter accepts only 0 or 1 for this column.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M)
            dcM1c1 = New DataColumn("M1c1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM1c1.MaxLength = 1
            Columns.Add(dcM1c1)
            dcM1c2 = New DataColumn("M1c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1c2)
            dcM1c3 = New DataColumn("M1c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1c3)
            dcM1c4 = New DataColumn("M1c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1c4)
            dcM1c5 = New DataColumn("M1c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1c5)
            dcM1c6 = New DataColumn("M1c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM1c6)
            dcM1c7 = New DataColumn("M1c7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM1c7.MaxLength = 1
            Columns.Add(dcM1c7)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvenienza)
            dcProCodFis = New DataColumn("ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProCodFis.MaxLength = 11
            Columns.Add(dcProCodFis)
            dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProStato)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity is part of the five-column key and may not be DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, the table gives new rows 1, then 2, then 3, unless a value
            ' is set explicitly.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default value, so a row added without setting Sys_NumDic is
            ' rejected with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the primary key. Rows.Find in FindByKey takes
            ' its values in exactly this column order.
            Constraints.Add(New UniqueConstraint("Uqc740_063", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' These properties return the bound field, so each one returns Nothing on a table whose
        ''' InitVars has not yet run after its columns were added.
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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M1c1Column() As DataColumn
            Get
                Return dcM1c1
            End Get
        End Property

        Public ReadOnly Property M1c2Column() As DataColumn
            Get
                Return dcM1c2
            End Get
        End Property

        Public ReadOnly Property M1c3Column() As DataColumn
            Get
                Return dcM1c3
            End Get
        End Property

        Public ReadOnly Property M1c4Column() As DataColumn
            Get
                Return dcM1c4
            End Get
        End Property

        Public ReadOnly Property M1c5Column() As DataColumn
            Get
                Return dcM1c5
            End Get
        End Property

        Public ReadOnly Property M1c6Column() As DataColumn
            Get
                Return dcM1c6
            End Get
        End Property

        Public ReadOnly Property M1c7Column() As DataColumn
            Get
                Return dcM1c7
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return dcProCodFis
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return dcProStato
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
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based, and one at or past Count throws. The cast holds because
        ''' NewRowFromBuilder makes each row of this table a _740_063Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_063Row
            Get
                Return CType(Rows(index), _740_063Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure and constraints into a new instance of this
            ' type, without rows.
            Dim new740_063 As _740_063DataTable = CType(MyBase.Clone, _740_063DataTable)
            ' This rebinds the column fields by name to the clone's own columns, so its
            ' rows do not use the source's columns.
            new740_063.InitVars()
            Return new740_063
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds. The row stays
        ''' detached and unchecked until Add_740_063Row.
        ''' </summary>
        Public Function New_740_063Row() As _740_063Row
            Return CType(NewRow, _740_063Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion is left for this row.
        ''' </summary>
        Public Sub Remove_740_063Row(ByVal row As _740_063Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding applies the column rules and the key. A repeat of all five key values, or a row
        ''' missing Sys_NumDic, throws here.
        ''' </summary>
        Public Sub Add_740_063Row(ByVal row As _740_063Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as DataRow objects that are _740_063Row instances. Adding or removing
        ''' rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this for every new row, which is what makes the casts in Item and
        ''' New_740_063Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_063Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row class to use when it creates arrays of rows for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_063Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row holds all five values. For example, a call with the right
        ''' three keys and archive code but an identity no row has still returns Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_063Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_063Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row of 740_063. Each property goes through its table's column fields, so a row is only
    ''' usable once that table's InitVars has bound them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_063Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, taken from the builder at creation time.
        ''' </summary>
        Private dt740_063 As _740_063DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is captured once. Every property below reads its column through
            ' this table's fields, so they must already be bound.
            dt740_063 = CType(Table, _740_063DataTable)
        End Sub

        ''' <summary>
        ''' Every property of this row follows this shape. The getter hands the cell value and
        ''' column name to a DataRowBase helper chosen by type, and the setter hands the cell, the
        ''' new value and the name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.FLAGColumn), dt740_063.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.FLAGColumn), Value, dt740_063.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.DatVarColumn), dt740_063.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.DatVarColumn), Value, dt740_063.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.OraVarColumn), dt740_063.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.OraVarColumn), Value, dt740_063.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.FlagEditColumn), dt740_063.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.FlagEditColumn), Value, dt740_063.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.ChiavePadreDicColumn), dt740_063.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.ChiavePadreDicColumn), Value, dt740_063.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.ChiavePadreCustomColumn), dt740_063.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.ChiavePadreCustomColumn), Value, dt740_063.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.ChiaveCustomColumn), dt740_063.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.ChiaveCustomColumn), Value, dt740_063.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return GetFieldShort(Me.Item(dt740_063.Calc_MColumn), dt740_063.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Contains is a substring test on the number's text. 0 and 1 pass, while 10 or -1
                ' fail because "10" and "-1" do not occur in the list.
                If Not "0|1".Contains(Value.ToString) Then
                    ' The message box is the only signal; no exception reaches the caller, and the
                    ' cell keeps its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_063", Value.ToString))
                Else
                    SetField(Of Int16)(Me.Item(dt740_063.Calc_MColumn), Value, dt740_063.Calc_MColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property M1c1() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.M1c1Column), dt740_063.M1c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value must match one whole entry of the list, or be "" or Nothing. On
                ' rejection the field keeps its old value and only a message box appears.
                If Value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), Value) < 0 Then
                    ' As an example, a single space is itself an entry and passes, while "AB"
                    ' fails because it matches no single entry.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1c1 della tabella 740_063", Value.ToString))
                Else
                    SetField(Of String)(Me.Item(dt740_063.M1c1Column), Value, dt740_063.M1c1Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' M1c2 has no value check; any Int16 is written.
        ''' </summary>
        Public Property M1c2() As Int16
            Get
                Return GetFieldShort(Me.Item(dt740_063.M1c2Column), dt740_063.M1c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Me.Item(dt740_063.M1c2Column), Value, dt740_063.M1c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the last argument to GetFieldlong; the overload below
        ''' lets the caller choose it.
        ''' </summary>
        Public Property M1c3() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c3Column), dt740_063.M1c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me.Item(dt740_063.M1c3Column), Value, dt740_063.M1c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic tells this read-only overload from the plain property by its argument, as
        ''' in row.M1c3(True).
        ''' </summary>
        Public ReadOnly Property M1c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c3Column), dt740_063.M1c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as M1c3: the plain getter fixes the flag at False.
        ''' </summary>
        Public Property M1c4() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c4Column), dt740_063.M1c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me.Item(dt740_063.M1c4Column), Value, dt740_063.M1c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only; writes go through the plain M1c4 property.
        ''' </summary>
        Public ReadOnly Property M1c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c4Column), dt740_063.M1c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c5() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c5Column), dt740_063.M1c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me.Item(dt740_063.M1c5Column), Value, dt740_063.M1c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag straight to GetFieldlong, with the same cell and name as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property M1c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c5Column), dt740_063.M1c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c6() As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c6Column), dt740_063.M1c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Of Int64)(Me.Item(dt740_063.M1c6Column), Value, dt740_063.M1c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern, for M1c6.
        ''' </summary>
        Public ReadOnly Property M1c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_063.M1c6Column), dt740_063.M1c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No list check here; only the MaxLength of 1 on the column limits the value.
        ''' </summary>
        Public Property M1c7() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.M1c7Column), dt740_063.M1c7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.M1c7Column), Value, dt740_063.M1c7Column.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me.Item(dt740_063.ProvenienzaColumn), dt740_063.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test as Calc_M: only 0 and 1 are written, and other values leave
                ' the cell unchanged after the message box.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_063", Value.ToString))
                Else
                    SetField(Of Int16)(Me.Item(dt740_063.ProvenienzaColumn), Value, dt740_063.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column limits this value to 11 characters.
        ''' </summary>
        Public Property ProCodFis() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.ProCodFisColumn), dt740_063.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.ProCodFisColumn), Value, dt740_063.ProCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProStato() As Int16
            Get
                Return GetFieldShort(Me.Item(dt740_063.ProStatoColumn), dt740_063.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Of Int16)(Me.Item(dt740_063.ProStatoColumn), Value, dt740_063.ProStatoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the five-column key, so changing it on a row already in the table is checked
        ''' against the key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(dt740_063.Sys_NumArcColumn), dt740_063.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me.Item(dt740_063.Sys_NumArcColumn), Value, dt740_063.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this replaces the auto-increment value. Because it is in the key, reusing a
        ''' value already held with the same other four key values is rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(dt740_063.Sys_IdentityColumn), dt740_063.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Of Integer)(Me.Item(dt740_063.Sys_IdentityColumn), Value, dt740_063.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, since this column disallows DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me.Item(dt740_063.Sys_NumDicColumn), dt740_063.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Of Integer)(Me.Item(dt740_063.Sys_NumDicColumn), Value, dt740_063.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

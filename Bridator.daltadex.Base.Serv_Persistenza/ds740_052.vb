' Defines a typed DataSet holding a single table, 740_052, with its typed table and row classes,
' so callers reach its nineteen columns through named properties instead of column-name strings. A
' new instance builds the schema in code through the two InitClass methods. A deserialized
' instance rebuilds the schema from XML text stored under "XmlSchema", merges it in, and then
' binds the cached column fields with InitVars. Each row keeps a reference to its owning table and
' sends its gets and sets through the base row helpers, using that table's column fields. Those
' cached fields must be rebound with InitVars whenever the schema is rebuilt or copied, as the
' deserialization path and both Clone overrides do.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''ds740_052 Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
    DebuggerStepThrough()> _
Public Class ds740_052
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table. It is set by InitClass or InitVars, and it is
    ''' Nothing after InitVars if the schema holds no table named "740_052".
    ''' </summary>
    Private dt740_052 As _740_052DataTable

#Region " Costruttore "

#Region " New "

    Public Sub New()
        MyBase.New()
        ' Builds the schema from code, so a new instance always starts with the table and all its
        ' columns and constraint in place.
        InitClass()
    End Sub

#End Region

#Region " New (Deserializzazione) "

    Protected Sub New(ByVal info As SerializationInfo, _
                      ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws when the entry is absent, so the Else branch below
        ' runs only when the entry was stored as Nothing, not when it is missing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", _
                                                      GetType(String)), String)

        If (Not (strSchema Is Nothing)) Then
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read here, so no rows exist yet. Rows are restored later by
            ' GetSerializationData.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The table is created through the constructor that takes only a name, so it starts
            ' with no columns. The Merge below then adds the columns and the constraint from the
            ' parsed schema, and the typed class still gets registered under that name.
            If Not (ds.Tables("740_052") Is Nothing) Then
                Tables.Add(New _740_052DataTable(ds.Tables("740_052")))
            End If

            ' Name and constraint enforcement are copied before merging, so the merged schema is
            ' checked under the same EnforceConstraints setting as the source.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create every column the empty typed table lacks.
            ' preserveChanges False means incoming values take precedence.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must run after Merge, because the column fields can only be bound once the merged
            ' columns exist.
            InitVars()
        Else
            InitClass()
        End If

        ' Restores the serialized data. This has to come after either schema branch, since rows
        ' need their columns to exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and column fields to whatever is now in Tables, after
    ''' deserialization or cloning. If the table is missing, the field becomes Nothing and the
    ''' nested InitVars is skipped. A table by that name that is not the typed class would fail the
    ''' cast.
    ''' </summary>
    Friend Sub InitVars()
        dt740_052 = CType(Me.Tables("740_052"), _740_052DataTable)

        If (Not (dt740_052) Is Nothing) Then
            dt740_052.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used only when there is no serialized schema. It sets the dataset-level defaults and creates
    ''' the typed table, whose own constructor builds the columns and key.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "ds740_052"
        EnforceConstraints = True

        dt740_052 = New _740_052DataTable()
        Tables.Add(dt740_052)

    End Sub

#End Region

#End Region

#Region " ShouldSerialize "

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a property. The schema
    ''' travels as the "XmlSchema" text read by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as above for Relations. This dataset defines no relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " DataTable collezionate "

    ''' <summary>
    ''' Looks up a table by its exact runtime type. A subclass of objtype does not match, and a
    ''' Nothing argument or an empty Tables collection gives Nothing. The first matching table is
    ''' returned, cast to DataTableBase.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In Tables
            ' Object.Equals on Type objects compares identity. For example, passing
            ' GetType(_740_052DataTable) finds the single typed table here.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is only correct after InitClass or
    ''' InitVars has run on this instance.
    ''' </summary>
    Public Overloads ReadOnly Property _740_052() As _740_052DataTable
        Get
            Return dt740_052
        End Get
    End Property

#End Region

#Region " Clone "

    ''' <summary>
    ''' The base clone copies the schema into a new instance of this class. The clone's cached
    ''' fields must then be rebound to its own tables, or the typed property could point at a table
    ''' other than the one in its Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_052 = CType(MyBase.Clone, ds740_052)
        cln.InitVars()

        Return cln
    End Function

#End Region

#Region " DataTable 740_052 "

    ''' <summary>
    ''' Typed table for 740_052. It keeps one DataColumn field per column, exposes them through the
    ''' *Column properties, and makes the table produce _740_052Row objects, so the row class can
    ''' cast Me.Table and read these fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_052DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcAbbonamento As DataColumn
        Private dcNumAbb As DataColumn
        Private dcCodCom As DataColumn
        Private dcCom As DataColumn
        Private dcPro As DataColumn
        Private dcFrazione As DataColumn
        Private dcCap As DataColumn
        Private dcDatVer As DataColumn
        Private dcCateg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full schema in code with InitClass. It then sets the base-class settings,
        ''' which the other constructor repeats with the same values, so a change to one must be
        ''' made in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_052")

            Me.InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. No columns are copied here; the dataset's
        ''' deserialization path adds them through Merge and then calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0

            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Rebinds each column field by name. DataColumnCollection returns Nothing for an unknown
        ''' name, so a schema missing a column leaves that field Nothing, and the matching row
        ''' property then fails when used.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcAbbonamento = MyBase.Columns("Abbonamento")
            dcNumAbb = MyBase.Columns("NumAbb")
            dcCodCom = MyBase.Columns("CodCom")
            dcCom = MyBase.Columns("Com")
            dcPro = MyBase.Columns("Pro")
            dcFrazione = MyBase.Columns("Frazione")
            dcCap = MyBase.Columns("Cap")
            dcDatVer = MyBase.Columns("DatVer")
            dcCateg = MyBase.Columns("Categ")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Adds the nineteen columns in a fixed order, then the constraint Uqc740_052. Its True
        ''' argument makes ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and
        ''' Sys_Identity the primary key, in that order, which Rows.Find in FindByKey depends on.
        ''' With EnforceConstraints True on the dataset, adding a row that repeats all five values
        ''' raises a ConstraintException.
        ''' </summary>
        Private Sub InitClass()

            'dcFLAG
            dcFLAG = New DataColumn("FLAG", _
                                    GetType(String), Nothing, _
                                    MappingType.Element)

            ' MaxLength is enforced on assignment. A string longer than the limit is refused with
            ' an exception; for example, a six-character value for Cap, whose limit is 5, fails.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            'dcDatVar
            dcDatVar = New DataColumn("DatVar", _
                                      GetType(String), Nothing, _
                                      MappingType.Element)

            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            'dcOraVar
            dcOraVar = New DataColumn("OraVar", _
                                      GetType(String), Nothing, _
                                      MappingType.Element)

            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            'dcFlagEdit
            dcFlagEdit = New DataColumn("FlagEdit", _
                                        GetType(String), Nothing, _
                                        MappingType.Element)

            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            'dcChiavePadreDic
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", _
                                              GetType(String), Nothing, _
                                              MappingType.Element)

            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only extended-property metadata and is ignored by the DataTable
            ' itself. The key actually enforced is the constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            'dcChiavePadreCustom
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", _
                                                 GetType(String), Nothing, _
                                                 MappingType.Element)

            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            'dcChiaveCustom
            dcChiaveCustom = New DataColumn("ChiaveCustom", _
                                            GetType(String), Nothing, _
                                            MappingType.Element)

            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            'dcAbbonamento
            dcAbbonamento = New DataColumn("Abbonamento", _
                                           GetType(String), Nothing, _
                                           MappingType.Element)

            dcAbbonamento.MaxLength = 40
            MyBase.Columns.Add(dcAbbonamento)

            'dcNumAbb
            dcNumAbb = New DataColumn("NumAbb", _
                                      GetType(String), Nothing, _
                                      MappingType.Element)

            dcNumAbb.MaxLength = 10
            MyBase.Columns.Add(dcNumAbb)

            'dcCodCom
            dcCodCom = New DataColumn("CodCom", _
                                      GetType(String), Nothing, _
                                      MappingType.Element)

            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)

            'dcCom
            dcCom = New DataColumn("Com", _
                                   GetType(String), Nothing, _
                                   MappingType.Element)

            dcCom.MaxLength = 28
            MyBase.Columns.Add(dcCom)

            'dcPro
            dcPro = New DataColumn("Pro", _
                                   GetType(String), Nothing, _
                                   MappingType.Element)

            dcPro.MaxLength = 2
            MyBase.Columns.Add(dcPro)

            'dcFrazione
            dcFrazione = New DataColumn("Frazione", _
                                        GetType(String), Nothing, _
                                        MappingType.Element)

            dcFrazione.MaxLength = 30
            MyBase.Columns.Add(dcFrazione)

            'dcCap
            dcCap = New DataColumn("Cap", _
                                   GetType(String), Nothing, _
                                   MappingType.Element)

            dcCap.MaxLength = 5
            MyBase.Columns.Add(dcCap)

            'dcDatVer
            dcDatVer = New DataColumn("DatVer", _
                                      GetType(String), Nothing, _
                                      MappingType.Element)

            dcDatVer.MaxLength = 8
            MyBase.Columns.Add(dcDatVer)

            'dcCateg
            dcCateg = New DataColumn("Categ", _
                                     GetType(String), Nothing, _
                                     MappingType.Element)

            dcCateg.MaxLength = 1
            MyBase.Columns.Add(dcCateg)

            'dcSys_NumArc
            dcSys_NumArc = New DataColumn("Sys_NumArc", _
                                          GetType(String), Nothing, _
                                          MappingType.Element)

            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            'dcSys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", _
                                            GetType(Integer), Nothing, _
                                            MappingType.Element)

            ' As a key column, Sys_Identity must never be null. The counter settings below give
            ' each new row created from this table the next value: 1, then 2, then 3.
            dcSys_Identity.AllowDBNull = False
            ' The auto-increment value is drawn when NewRow creates the row, so a row that is
            ' created but never added still uses up a number.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            'dcSys_NumDic
            dcSys_NumDic = New DataColumn("Sys_NumDic", _
                                          GetType(Integer), Nothing, _
                                          MappingType.Element)

            ' No default value is set, so Sys_NumDic must be assigned before a row is added, or
            ' the add is refused because the column does not allow nulls.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Chiave della tabella
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_052", _
                                                        New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, _
                                                        True))


        End Sub

#Region " Colonne per l'accesso diretto "

        ''' <summary>
        ''' These properties return the cached fields. Each is Nothing if InitVars found no column
        ''' of that name.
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

        Public ReadOnly Property AbbonamentoColumn() As DataColumn
            Get
                Return dcAbbonamento
            End Get
        End Property

        Public ReadOnly Property NumAbbColumn() As DataColumn
            Get
                Return dcNumAbb
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property ComColumn() As DataColumn
            Get
                Return dcCom
            End Get
        End Property

        Public ReadOnly Property ProColumn() As DataColumn
            Get
                Return dcPro
            End Get
        End Property

        Public ReadOnly Property FrazioneColumn() As DataColumn
            Get
                Return dcFrazione
            End Get
        End Property

        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return dcCap
            End Get
        End Property

        Public ReadOnly Property DatVerColumn() As DataColumn
            Get
                Return dcDatVer
            End Get
        End Property

        Public ReadOnly Property CategColumn() As DataColumn
            Get
                Return dcCateg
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

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index is zero-based over Rows. An index outside that range throws, and the cast succeeds
        ''' because NewRowFromBuilder only creates _740_052Row objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_052Row
            Get
                Return CType(Me.Rows(index), _740_052Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields on the copy, as the dataset Clone does, so the clone's *Column
        ''' properties refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_052DataTable = CType(MyBase.Clone, _740_052DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It counts toward neither Count nor the key check until
        ''' Add_740_052Row is called.
        ''' </summary>
        Public Function New_740_052Row() As _740_052Row

            Return CType(Me.NewRow, _740_052Row)

        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so later change
        ''' tracking does not see it as a deletion.
        ''' </summary>
        Public Sub Remove_740_052Row(ByVal row As _740_052Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The key and non-null checks run here. A duplicate five-part key, a value over MaxLength,
        ''' or an unset Sys_NumDic makes this call throw.
        ''' </summary>
        Public Sub Add_740_052Row(ByVal row As _740_052Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the Rows enumerator, so For Each over the table yields the rows as Object, and
        ''' each must be cast to _740_052Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by the DataTable whenever it creates a row, which makes every row of this table
        ''' the typed class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_052Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which type to use when it builds arrays of its rows, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_052Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key order of the constraint. The method returns Nothing when
        ''' no row matches, and Sys_Identity must be the value actually stored, not a guess from the
        ''' row count.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_052Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_052Row)
        End Function

    End Class


    <DebuggerStepThrough()> _
    Public Class _740_052Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Cached owning table, used to reach the column fields without casting on every property
        ''' access.
        ''' </summary>
        Private dt740_052 As _740_052DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The row builder has already attached the row to the table created by
            ' NewRowFromBuilder, so the cast to the typed table holds.
            dt740_052 = CType(Me.Table, _740_052DataTable)

        End Sub


        ''' <summary>
        ''' Pattern shared by all the string properties. The getter hands the raw current value to
        ''' GetFieldString; the setter hands the current value, the new value and the column name to
        ''' SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Reading a row marked Deleted through Me(column) throws, since a deleted row has
                ' no current version.
                Return MyBase.GetFieldString(Me(dt740_052.FLAGColumn), _
                                             dt740_052.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' MaxLength on the column still applies to the value stored through SetField; here
                ' the limit is 1.
                MyBase.SetField(Me(dt740_052.FLAGColumn), _
                                Value, dt740_052.FLAGColumn.ColumnName)
            End Set

        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.DatVarColumn), _
                                             dt740_052.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.DatVarColumn), _
                                Value, dt740_052.DatVarColumn.ColumnName)
            End Set

        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.OraVarColumn), _
                                             dt740_052.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.OraVarColumn), _
                                Value, dt740_052.OraVarColumn.ColumnName)
            End Set

        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.FlagEditColumn), _
                                             dt740_052.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.FlagEditColumn), _
                                Value, dt740_052.FlagEditColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' This column is part of the five-part key, so changing it on an added row is checked
        ''' against the other rows, and FindByKey must then be called with the new value.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.ChiavePadreDicColumn), _
                                             dt740_052.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.ChiavePadreDicColumn), _
                                Value, dt740_052.ChiavePadreDicColumn.ColumnName)
            End Set

        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.ChiavePadreCustomColumn), _
                                             dt740_052.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.ChiavePadreCustomColumn), _
                                Value, dt740_052.ChiavePadreCustomColumn.ColumnName)
            End Set

        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.ChiaveCustomColumn), _
                                             dt740_052.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.ChiaveCustomColumn), _
                                Value, dt740_052.ChiaveCustomColumn.ColumnName)
            End Set

        End Property

        Public Property Abbonamento() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.AbbonamentoColumn), _
                                             dt740_052.AbbonamentoColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.AbbonamentoColumn), _
                                Value, dt740_052.AbbonamentoColumn.ColumnName)
            End Set

        End Property

        Public Property NumAbb() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.NumAbbColumn), _
                                             dt740_052.NumAbbColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.NumAbbColumn), _
                                Value, dt740_052.NumAbbColumn.ColumnName)
            End Set

        End Property

        Public Property CodCom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.CodComColumn), _
                                             dt740_052.CodComColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.CodComColumn), _
                                Value, dt740_052.CodComColumn.ColumnName)
            End Set

        End Property

        Public Property Com() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.ComColumn), _
                                             dt740_052.ComColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.ComColumn), _
                                Value, dt740_052.ComColumn.ColumnName)
            End Set

        End Property

        Public Property Pro() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.ProColumn), _
                                             dt740_052.ProColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.ProColumn), _
                                Value, dt740_052.ProColumn.ColumnName)
            End Set

        End Property

        Public Property Frazione() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.FrazioneColumn), _
                                             dt740_052.FrazioneColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.FrazioneColumn), _
                                Value, dt740_052.FrazioneColumn.ColumnName)
            End Set

        End Property

        Public Property Cap() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.CapColumn), _
                                             dt740_052.CapColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.CapColumn), _
                                Value, dt740_052.CapColumn.ColumnName)
            End Set

        End Property

        Public Property DatVer() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.DatVerColumn), _
                                             dt740_052.DatVerColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.DatVerColumn), _
                                Value, dt740_052.DatVerColumn.ColumnName)
            End Set

        End Property

        Public Property Categ() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.CategColumn), _
                                             dt740_052.CategColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                ' The check matches whole entries of " |A|B|C|D|E", so a single space and A to E
                ' pass; other pieces of that text, such as "|" or "A|B", are refused. A value
                ' that is not found shows a message box and returns with the field unchanged, so
                ' the caller gets no exception and no return flag. An empty string or Nothing skips
                ' the check and is stored; Nothing clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |A|B|C|D|E".Split("|"c), Value) < 0 Then
                    ' Value is known to be non-empty here, so the ToString call does not run on
                    ' Nothing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Categ della tabella 740_052", Value.ToString))
                    Return
                End If

                ' Every accepted entry is one character long, so each also fits the MaxLength of 1
                ' set on Categ.
                MyBase.SetField(Me(dt740_052.CategColumn), _
                                Value, dt740_052.CategColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Part of the key as well. Its MaxLength of 3 limits which values can be stored and looked
        ''' up.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_052.Sys_NumArcColumn), _
                                             dt740_052.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_052.Sys_NumArcColumn), _
                                Value, dt740_052.Sys_NumArcColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Typed as Integer and read with GetFieldInt, unlike the string columns above.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_052.Sys_IdentityColumn), _
                                          dt740_052.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                ' Setting it overrides the auto-increment number and changes the row's key, which
                ' then has to stay unique among the other rows.
                MyBase.SetField(Me(dt740_052.Sys_IdentityColumn), _
                                Value, dt740_052.Sys_IdentityColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Not part of the key, but the column does not allow nulls, so it must be set before the
        ''' row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_052.Sys_NumDicColumn), _
                                          dt740_052.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_052.Sys_NumDicColumn), _
                                Value, dt740_052.Sys_NumDicColumn.ColumnName)
            End Set

        End Property


    End Class

#End Region

End Class

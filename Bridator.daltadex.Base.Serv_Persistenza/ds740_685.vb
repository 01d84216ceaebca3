' Defines a typed DataSet holding one table named "740_685", with a typed table and a typed row
' class layered on the framework base classes. The DataSet either builds the table from code
' through InitClass or rebuilds it from a serialized XML schema. InitVars then binds the cached
' table and column fields to the objects that are actually present. Rows reach the table through
' NewRowFromBuilder, so indexers and FindByKey can cast them to _740_685Row. Each row property
' reads or writes its column through the DataRowBase helpers, using the column objects cached by
' the table.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds740_685
    Inherits DataSetBase

    '==============================================
    '== Elenco dei DataTable 
    Private dt740_685 as _740_685DataTable

    ''' <summary>
    ''' The parameterless path builds the schema from code, including the column lengths and the
    ''' composite unique key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass
    End Sub

    ''' <summary>
    ''' The deserialization path. When an "XmlSchema" entry is present, the schema is rebuilt from
    ''' it. Otherwise the table is created from code. In both cases GetSerializationData then loads
    ''' the serialized data into the tables that now exist.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        Dim strSchema as String = info.GetValue("XmlSchema",GetType(String))
        If Not strSchema is Nothing Then
            ' A temporary DataSet receives only the schema. Because no rows are read into it, the
            ' Merge below copies structure and not data.
            Dim dsTemp as DataSet = New DataSet()
            dsTemp.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not dsTemp.Tables("740_685") Is Nothing Then
                ' The typed table is created from the schema table's name only, so at this point
                ' it has no columns. The Merge supplies them.
                Me.Tables.Add(new _740_685DataTable(dsTemp.Tables("740_685")))
            End If
            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' With MissingSchemaAction.Add, every column and constraint that the schema has and
            ' the typed table lacks is added to it. This must happen before InitVars, because
            ' InitVars looks the columns up by name.
            Me.Merge(dsTemp,False,System.Data.MissingSchemaAction.Add)
            ' The fields are rebound to the merged objects. Without this step, dt740_685 and every
            ' column field would stay Nothing.
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub

    '== funzione che inizializza le variabili
    Friend Sub InitVars()
        ' Tables(name) returns Nothing when no table has this name. The guard below then skips
        ' column binding and leaves the field Nothing.
        dt740_685 = Me.Tables("740_685")
        If not dt740_685 is Nothing Then
            dt740_685.InitVars
        End If
    End Sub

    '== funzione che crea le tabelle 
    Private Sub InitClass()
        Me.DataSetName = "ds740_685"
        ' With enforcement on, adding a row whose five key values repeat an existing row raises a
        ' ConstraintException, and so does exceeding a column's MaxLength.
        Me.EnforceConstraints = true
        dt740_685 = new _740_685DataTable()

        Me.Tables.Add(dt740_685)

    End Sub

    '== funzioni necessarie al designer
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. A table of a derived type
    ''' does not match. With no match, the loop ends and the method returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Tabella as DataTable
        For Each Tabella In Me.Tables
            if Tabella.GetType.Equals(objtype) Then
                Return CType(Tabella,DataTableBase) 
            End If
        Next
        Return nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it is Nothing until InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_685() As _740_685DataTable
        Get
            Return dt740_685
        End Get
    End Property


    '== Clone
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new instance of this type. InitVars is then
        ' needed so the clone's field points at the clone's own table rather than staying unset.
        Dim ds740_685 As ds740_685= CType(MyBase.Clone,ds740_685)
        ds740_685.InitVars
        Return ds740_685
    End Function


    '=============================================================
    '== definisce il DataTable con i valori eventualmente già caricati

    <DebuggerStepThrough()> _
    Public Class _740_685DataTable
        Inherits DataTableBase
        Implements IEnumerable
        ''' <summary>
        ''' The column fields are filled by InitClass when the table builds itself, or by InitVars
        ''' when the columns come from a schema merge or a clone. A column missing by name leaves
        ''' its field Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM32c1 As DataColumn
        Private dcM32c3 As DataColumn
        Private dcM32Ali As DataColumn
        Private dcCalc_M32c3 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' This constructor builds the full column set and constraint. The settings that follow are
        ''' assigned after InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_685")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' This constructor takes only the name of the given table and does not call InitClass, so
        ''' the new table starts with no columns. It relies on the DataSet's Merge and InitVars to
        ''' complete it. The inherited settings are identical in both constructors.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        '== funzione che inizializza le variabili
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a missing name, so a schema without one of these
            ' columns leaves that field Nothing. The matching row property then fails when used.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalc_M = Me.Columns("Calc_M")
            dcM32c1 = Me.Columns("M32c1")
            dcM32c3 = Me.Columns("M32c3")
            dcM32Ali = Me.Columns("M32Ali")
            dcCalc_M32c3 = Me.Columns("Calc_M32c3")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        '== funzione che inizializza la classe DataTable
        '== soprattutto nella definizione delle colonne
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Assigning a string longer than MaxLength to a column raises an ArgumentException.
            ' For example, 2 characters fail here, while 6 fit DatVar and 4 fit OraVar.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set only on the three Chiave columns. Sys_NumArc and
            ' Sys_Identity are part of the unique key below but carry no such mark.
            dcChiavePadreDic.ExtendedProperties.Add("PK",true)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK",true)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK",true)
            Me.Columns.Add(dcChiaveCustom)
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_M)
            dcM32c1 = New DataColumn("M32c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM32c1)
            dcM32c3 = New DataColumn("M32c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM32c3)
            dcM32Ali = New DataColumn("M32Ali", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcM32Ali)
            dcCalc_M32c3 = New DataColumn("Calc_M32c3", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalc_M32c3)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Every new row receives the next number: the first row gets 1, the second 2, and so
            ' on. This makes the key unique even when the other four key values repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not allow nulls, so a row must be given a value
            ' before Add_740_685Row, or DataTable raises a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes these five columns the table's PrimaryKey. That key is what
            ' Rows.Find in FindByKey searches, and it makes duplicate key combinations fail when
            ' the row is added.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_685", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity},True))

        End Sub

        '== Definizione delle colonne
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

        Public ReadOnly Property M32c1Column() As DataColumn
            Get
                Return dcM32c1
            End Get
        End Property

        Public ReadOnly Property M32c3Column() As DataColumn
            Get
                Return dcM32c3
            End Get
        End Property

        Public ReadOnly Property M32AliColumn() As DataColumn
            Get
                Return dcM32Ali
            End Get
        End Property

        Public ReadOnly Property Calc_M32c3Column() As DataColumn
            Get
                Return dcCalc_M32c3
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

        '== definizione delle funzioni
        '== del DataTable
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_685Row
            Get
                ' Rows(index) raises an IndexOutOfRangeException outside the range 0 to Count-1.
                ' The cast succeeds because NewRowFromBuilder creates every row as _740_685Row.
                Return CType(Me.Rows(index), _740_685Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' InitVars rebinds the column fields to the clone's own columns. Without it, the
            ' clone's fields would not refer to its columns.
            Dim _740_685 As _740_685DataTable = CType(MyBase.Clone,_740_685DataTable)
            _740_685.InitVars
            Return _740_685
        End Function

        Public Function New_740_685Row() As _740_685Row
            ' The new row is detached. Key and non-null values should be set before
            ' Add_740_685Row, since the constraints are checked at Add.
            Return CType(Me.NewRow, _740_685Row)
        End Function

        Public Sub Remove_740_685Row(ByVal row as _740_685Row)
            ' Rows.Remove takes the row out of the collection immediately instead of marking it
            ' Deleted, so no pending deletion is left for a later update.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_685Row(ByVal row as _740_685Row)
            ' Only a row created by this table can be added. A row that is already in a table, or
            ' that violates the unique key or a non-null column, raises an exception.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator  Implements IEnumerable.GetEnumerator
            ' Enumerates the rows in collection order as DataRow objects. Callers cast each one to
            ' _740_685Row.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This factory makes every row DataTable creates a _740_685Row, which the typed accessors
        ''' depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_685Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_685Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the order of the constraint columns. Rows.Find returns Nothing
        ''' when no row matches, and it raises a MissingPrimaryKeyException if the table has no
        ''' primary key, for example after a schema merge that lacked it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String,ByVal ChiavePadreCustom As String,ByVal ChiaveCustom As String,ByVal Sys_NumArc As String,ByVal Sys_Identity As Int32) As _740_685Row 
            Return CType(Rows.Find(New Object() {ChiavePadreDic,ChiavePadreCustom,ChiaveCustom,Sys_NumArc,Sys_Identity}), _740_685Row)
        End Function

    End class

    '=============================================================
    '== definisce la DataRow della singola tabella con i
    '== necessari overload delle proprietà di accesso ai 
    '== dati.

    <DebuggerStepThrough()> _
    Public Class _740_685Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached from Me.Table at construction, so every property reaches its column through this
        ''' table's column fields.
        ''' </summary>
        Private dt740_685 as _740_685DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_685 = CType(Me.Table, _740_685DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' GetFieldString receives both the current value and the column name. How a null
                ' value is converted is decided by DataRowBase.
                Return MyBase.GetFieldString(Me.Item(dt740_685.FLAGColumn), dt740_685.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.FLAGColumn), value, dt740_685.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.DatVarColumn), dt740_685.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.DatVarColumn), value, dt740_685.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.OraVarColumn), dt740_685.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.OraVarColumn), value, dt740_685.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.FlagEditColumn), dt740_685.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.FlagEditColumn), value, dt740_685.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.ChiavePadreDicColumn), dt740_685.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.ChiavePadreDicColumn), value, dt740_685.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.ChiavePadreCustomColumn), dt740_685.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.ChiavePadreCustomColumn), value, dt740_685.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.ChiaveCustomColumn), dt740_685.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.ChiaveCustomColumn), value, dt740_685.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_685.Calc_MColumn), dt740_685.Calc_MColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.Calc_MColumn), value, dt740_685.Calc_MColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False to GetFieldlong. The read-only overload
        ''' below lets the caller choose that flag.
        ''' </summary>
        Public Property M32c1() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_685.M32c1Column), dt740_685.M32c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.M32c1Column), value, dt740_685.M32c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the same read as M32c1 with bolNegative passed through to GetFieldlong. It has
        ''' no setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property M32c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_685.M32c1Column), dt740_685.M32c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M32c3() As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_685.M32c3Column), dt740_685.M32c3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.M32c3Column), value, dt740_685.M32c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me.Item(dt740_685.M32c3Column), dt740_685.M32c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M32Ali() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_685.M32AliColumn), dt740_685.M32AliColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the decimal text, so only 0 through 3 pass. For
                ' example, 2 gives "2", which is found, while 12 gives "12" and -1 gives "-1", and
                ' neither appears in "0|1|2|3".
                If Not "0|1|2|3".Contains(value.ToString) Then
                    ' A rejected value only shows a message box. No exception is raised and the
                    ' field keeps its previous value, so callers cannot detect the rejection from
                    ' the return.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M32Ali della tabella 740_685",value.ToString))
                Else
                    MyBase.SetField(Me.Item(dt740_685.M32AliColumn), value, dt740_685.M32AliColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Calc_M32c3() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(dt740_685.Calc_M32c3Column), dt740_685.Calc_M32c3Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.Calc_M32c3Column), value, dt740_685.Calc_M32c3Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dt740_685.Sys_NumArcColumn), dt740_685.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.Sys_NumArcColumn), value, dt740_685.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-increment number. Because this column is part of the
        ''' unique key, a repeated combination is rejected when the row is added or when enforcement
        ''' is active.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me.Item(dt740_685.Sys_IdentityColumn), dt740_685.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.Sys_IdentityColumn), value, dt740_685.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column does not allow nulls, so it must be assigned before the row is added to the
        ''' table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me.Item(dt740_685.Sys_NumDicColumn), dt740_685.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me.Item(dt740_685.Sys_NumDicColumn), value, dt740_685.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class

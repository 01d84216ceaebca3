' Defines a typed DataSet holding the single table "740_095", with a strongly typed table class
' for its columns and a typed row class for its fields. A new instance builds the table, its
' seventeen columns and a five-column primary key in code. A deserialized instance instead
' rebuilds the table from a stored XML schema and rebinds the cached column fields by name. Rows
' come from the table's NewRow through NewRowFromBuilder, and each row reads and writes its fields
' through the table's column properties and the DataRowBase helpers. Both Clone overrides must
' call InitVars on the copy so its cached references point at its own table and columns.
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds740_095
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the table named "740_095", set by InitClass or by InitVars; it stays
    ''' Nothing when a deserialized schema had no table of that name.
    ''' </summary>
    Dim dt740_095 As _740_095DataTable

#Region "Costructors"
    ''' <summary>
    ''' Default path: builds the schema in code through InitClass rather than from a stored schema.
    ''' </summary>
    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: reads the schema text stored under "XmlSchema" and rebuilds the typed
    ''' table from it, falling back to InitClass only when that entry holds Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim xs As New DataSet
            ' The schema is loaded into a scratch DataSet first so its table and settings can be
            ' copied into this typed instance.
            xs.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added through its DataTable constructor, which sets only metadata
            ' and no columns, so the columns arrive in the Merge below.
            If Not xs.Tables("740_095") Is Nothing Then Me.Tables.Add(New _740_095DataTable(xs.Tables("740_095")))
            Me.DataSetName = xs.DataSetName
            Me.EnforceConstraints = xs.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the schema's columns and constraints to
            ' the still-empty typed table.
            Me.Merge(xs, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the merge, because InitVars finds the table and its columns by name
            ' and they exist only once merged.
            Call InitVars()
        Else
            Call InitClass()
        End If
        ' Reads the table data out of the serialization payload into the tables just rebuilt.
        Call GetSerializationData(info, context)
    End Sub
#End Region


#Region "Properties"
    ''' <summary>
    ''' Re-points the cached table field at whatever table named "740_095" this DataSet now holds,
    ''' then lets the table rebind its own column fields.
    ''' </summary>
    Friend Sub InitVars()
        dt740_095 = CType(Me.Tables("740_095"), _740_095DataTable)
        ' The guard keeps a schema without this table from causing a null reference; the _740_095
        ' property then returns Nothing.
        If Not dt740_095 Is Nothing Then dt740_095.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "ds740_095"
        ' With constraints enforced, adding a row whose five key values repeat an existing row
        ' fails at once.
        Me.EnforceConstraints = True

        dt740_095 = New _740_095DataTable
        Me.Tables.Add(dt740_095)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as a property of its own;
    ''' a deserialized instance rebuilds its table from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares the exact runtime type, so a table of a derived type does not match; returns the
    ''' first match in Tables order, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each tb As DataTable In Tables
            If tb.GetType.Equals(objtype) Then Return CType(tb, DataTableBase)
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_095() As _740_095DataTable
        Get
            Return dt740_095
        End Get
    End Property

#End Region

#Region "Methods"
    ''' <summary>
    ''' InitVars re-points the copy's cached table field, and through it the column fields, at the
    ''' table now held in the copy's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_095 = CType(MyBase.Clone, ds740_095)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "TableSchema"


    ''' <summary>
    ''' Represents the strongly named DataTable class. 
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_095DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references used by every typed row accessor; filled by InitClass when built in
        ''' code, or by InitVars after a schema merge or a clone, and Nothing until then.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcChiaveMov As DataColumn
        Dim dcCalcolo As DataColumn
        Dim dcCodCred As DataColumn
        Dim dcNaturaCessione As DataColumn
        Dim dcAnnoRif As DataColumn
        Dim dcCodFis As DataColumn
        Dim dcImpDistr As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Building in code: InitClass adds all columns and the key before the base metadata is
        ''' set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_095")

            Call InitClass()
            '--Imposta il DatabaseName per il datatable
            MyBase.NomeDatabase = "TELROTRO-2025"
            ' Both constructors set identical base metadata, so a table built in code and one
            ' rebuilt from a schema carry the same settings.
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, none of its columns; those come from the DataSet
        ''' merge, and InitVars must run afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            '--Imposta il DatabaseName per il datatable
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks every column up by name; any name the current schema lacks leaves its field
        ''' Nothing, and that column's row accessor then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCodCred = MyBase.Columns("CodCred")
            dcNaturaCessione = MyBase.Columns("NaturaCessione")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcCodFis = MyBase.Columns("CodFis")
            dcImpDistr = MyBase.Columns("ImpDistr")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' MaxLength limits apply to the string columns; the numeric columns Calcolo,
        ''' NaturaCessione and ImpDistr have none.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is metadata for other code; the actual key is the
            ' UniqueConstraint built at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcCodCred = New DataColumn("CodCred", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred.MaxLength = 2
            MyBase.Columns.Add(dcCodCred)

            dcNaturaCessione = New DataColumn("NaturaCessione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNaturaCessione)

            dcAnnoRif = New DataColumn("AnnoRif", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRif)

            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)

            dcImpDistr = New DataColumn("ImpDistr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpDistr)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment numbers rows added to this table 1, 2, 3 and so on, and the column
            ' refuses DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and refuses DBNull, so it must be set before the row is
            ' added.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' In Visual Basic the bound 4 gives five elements, 0 to 4; their order is the order
            ' FindByKey passes its values in.
            Dim pk(4) As DataColumn
            pk(0) = dcChiavePadreDic
            pk(1) = dcChiavePadreCustom
            pk(2) = dcChiaveCustom
            pk(3) = dcChiaveMov
            pk(4) = dcSys_NumArc

            ' Passing True makes this constraint the table's PrimaryKey, which Rows.Find inside
            ' FindByKey depends on; a second row with the same five values is rejected while
            ' constraints are enforced.
            Dim uk As New UniqueConstraint("Uqc740_095", pk, True)
            MyBase.Constraints.Add(uk)

        End Sub

#Region "Column Properties"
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property

        Public ReadOnly Property NaturaCessioneColumn() As DataColumn
            Get
                Return dcNaturaCessione
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As DataColumn
            Get
                Return dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property ImpDistrColumn() As DataColumn
            Get
                Return dcImpDistr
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
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 makes the row
        ''' collection throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_095Row
            Get
                Return CType(Me.Rows(index), _740_095Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the DataSet, InitVars rebinds the column fields to the copy's own columns by
        ''' name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_095DataTable = CType(MyBase.Clone, _740_095DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The returned row is detached and is not in the table until Add_740_095Row is called.
        ''' </summary>
        Public Function New_740_095Row() As _740_095Row
            Return CType(Me.NewRow, _740_095Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, so it is not left behind in the
        ''' Deleted state as Delete would leave it.
        ''' </summary>
        Public Sub Remove_740_095Row(ByVal row As _740_095Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_095Row(ByVal row As _740_095Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row as a plain object; the items are _740_095Row instances because
        ''' NewRowFromBuilder creates every row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading code, so every row of this table is a _740_095Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_095Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_095Row)
        End Function
        Public Function FindByKey(ChiavePadreDic As String, _
                                  ChiavePadreCustom As String, _
                                  ChiaveCustom As String, _
                                  ChiaveMov As String, _
                                  Sys_NumArc As String) As _740_095Row
            ' Values must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
            ' ChiaveMov, Sys_NumArc; for example ("0001","001","002","0003","001") returns the row
            ' holding exactly those five values, or Nothing when no row matches.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_095Row)
        End Function
    End Class

    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_095Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning typed table, cached once so each accessor can reach its column objects without
        ''' casting Table again.
        ''' </summary>
        Dim dt740_095 As _740_095DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because rows are built only through this table's
            ' NewRowFromBuilder.
            dt740_095 = CType(Me.Table, _740_095DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor reads the raw value through the cached column and hands it, with
                ' the column name, to a DataRowBase helper; setters pass through SetField in the
                ' same way.
                Return MyBase.GetFieldString(Me(dt740_095.FLAGColumn), dt740_095.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.FLAGColumn), Value, dt740_095.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.DatVarColumn), dt740_095.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.DatVarColumn), Value, dt740_095.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.OraVarColumn), dt740_095.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.OraVarColumn), Value, dt740_095.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.FlagEditColumn), dt740_095.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.FlagEditColumn), Value, dt740_095.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.ChiavePadreDicColumn), dt740_095.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.ChiavePadreDicColumn), Value, dt740_095.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.ChiavePadreCustomColumn), dt740_095.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.ChiavePadreCustomColumn), Value, dt740_095.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.ChiaveCustomColumn), dt740_095.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.ChiaveCustomColumn), Value, dt740_095.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.ChiaveMovColumn), dt740_095.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.ChiaveMovColumn), Value, dt740_095.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is stored as Short and read back through the Short helper.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_095.CalcoloColumn), dt740_095.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_095.CalcoloColumn), Value, dt740_095.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodCred() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.CodCredColumn), dt740_095.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.CodCredColumn), Value, dt740_095.CodCredColumn.ColumnName)
            End Set
        End Property

        Public Property NaturaCessione() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_095.NaturaCessioneColumn), dt740_095.NaturaCessioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts a value only if its text is contained in "0|1|2|3": 2 gives "2" and is
                ' stored, while 5 or -1 gives text not found there, so a message box appears and
                ' the field keeps its previous value.
                If "0|1|2|3".Contains(Value.ToString) Then
                    MyBase.SetField(Me(dt740_095.NaturaCessioneColumn), Value, dt740_095.NaturaCessioneColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NaturaCessione della tabella 740_095", Value.ToString))
                End If
            End Set
        End Property

        Public Property AnnoRif() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.AnnoRifColumn), dt740_095.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.AnnoRifColumn), Value, dt740_095.AnnoRifColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.CodFisColumn), dt740_095.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.CodFisColumn), Value, dt740_095.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ImpDistr() As Long
            Get
                ' The parameterless form passes False as the third argument of GetFieldlong; the
                ' overload below lets the caller choose that argument.
                Return MyBase.GetFieldlong(Me(dt740_095.ImpDistrColumn), dt740_095.ImpDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_095.ImpDistrColumn), Value, dt740_095.ImpDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of ImpDistr that forwards bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ImpDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_095.ImpDistrColumn), dt740_095.ImpDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_095.Sys_NumArcColumn), dt740_095.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_095.Sys_NumArcColumn), Value, dt740_095.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter lets code overwrite the auto-incremented number, for example when loading
        ''' rows that already have one.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_095.Sys_IdentityColumn), dt740_095.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_095.Sys_IdentityColumn), Value, dt740_095.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' Read through the Integer helper, matching the column's Integer type and its
                ' refusal of DBNull.
                Return MyBase.GetFieldInt(Me(dt740_095.Sys_NumDicColumn), dt740_095.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_095.Sys_NumDicColumn), Value, dt740_095.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


#End Region


End Class

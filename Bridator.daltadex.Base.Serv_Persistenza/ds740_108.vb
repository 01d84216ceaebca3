' Typed ADO.NET DataSet that holds one table named "740_108". A nested DataTable subclass defines
' its fifteen columns, a five-column primary key and typed row access, and a nested row class
' reads and writes each field through the DataRowBase helpers. A new instance builds the schema in
' InitClass. A deserialized instance rebuilds the schema from the serialized XML, merges it in and
' then calls InitVars, because the cached table and column fields stay stale until they are
' re-bound. Unless BREEZE is defined, Clone does the same re-binding. Rows are made through
' New_740_108Row and looked up through FindByKey.
Option Explicit On
Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase

Imports System.Runtime.Serialization
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_108

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table. It is set by InitClass or InitVars and stays
    ''' Nothing if the table is absent from Tables.
    ''' </summary>
    Private dt740_108 As _740_108DataTable

    ''' <summary>
    ''' The parameterless path builds the whole schema from code rather than from serialized data.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores the schema first and the rows second, because
    ''' GetSerializationData needs the columns to exist before it can load data into them.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' With no serialized schema, the schema is rebuilt from code exactly as a new instance
        ' would build it.
        If strSchema IsNot Nothing Then
            Dim objDs As New System.Data.DataSet()
            objDs.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no "740_108" table, no typed table is added, and InitVars later
            ' leaves dt740_108 as Nothing.
            If objDs.Tables("740_108") IsNot Nothing Then
                ' This table constructor only sets the name and the base settings. Its columns and
                ' constraints come from the Merge below, which matches tables by name.
                Tables.Add(New _740_108DataTable(objDs.Tables("740_108")))
            End If
            Me.DataSetName = objDs.DataSetName
            Me.EnforceConstraints = objDs.EnforceConstraints
            ' Passing MissingSchemaAction.Add copies the schema's columns and constraints into the
            ' typed table added above.
            Me.Merge(objDs, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, since before it the column lookups in the table
            ' would find nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Loads the serialized row data into the tables that now carry the restored schema.
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' DirectCast raises InvalidCastException when a table with this name exists but is a plain
        ' DataTable rather than the typed class.
        Me.dt740_108 = DirectCast(Me.Tables("740_108"), _740_108DataTable)
        If Not Me.dt740_108 Is Nothing Then Me.dt740_108.InitVars()
    End Sub

    ''' <summary>
    ''' Builds a fresh schema by creating the typed table, whose own constructor adds the columns
    ''' and the key constraint.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_108"
        ' With constraints enforced, the unique key on the table is checked each time a row is
        ' added or changed.
        Me.EnforceConstraints = True

        Me.dt740_108 = New _740_108DataTable()
        Me.Tables.Add(Me.dt740_108)
    End Sub

    '''<summary>
    '''Serve per definire se serializzare le tabelle assegnate a questo dataset
    '''</summary>
    '''<returns></returns>
    '''<remarks>Questo metodo viene overridato dalle classi ereditate dal dataset</remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False leaves the table out of property-based serialization, so the
        ' deserialization constructor rebuilds it from the XML schema instead.
        Return False
    End Function

    ''' <summary>
    ''' Relations are kept out of serialization in the same way; this DataSet defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types with Is, so a subclass of objtype does not match. It returns
    ''' the first match, or Nothing when no table has that type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each Table As DataTable In Me.Tables
            If Table.GetType Is objtype Then
                Return DirectCast(Table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_108() As _740_108DataTable
        Get
            ' Returns Nothing when the DataSet was deserialized from a schema that lacked this
            ' table.
            Return Me.dt740_108
        End Get
    End Property

#If Not BREEZE Then
    Public Overrides Function Clone() As DataSet
        ' InitVars points the clone's cached fields at its own table and columns, so its typed
        ' accessors do not reach into the source DataSet.
        Dim cln As ds740_108 = CType(MyBase.Clone, ds740_108)
        cln.InitVars()
        Return cln
    End Function
#End If

    ''' <summary>
    ''' Typed table whose cached column fields back every typed accessor. They must stay in step
    ''' with the Columns collection through InitClass or InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_108DataTable

        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column references cached by InitClass or InitVars. A column missing from the table
        ''' leaves its field as Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcP34ParIva As DataColumn
        Private dcP34Imp As DataColumn
        Private dcP34Provenienza As DataColumn
        Private dcP34ProStato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns itself, then sets the base properties that the other constructor also
        ''' sets, so tables built both ways carry the same settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_108")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Only copies the name from the schema table. Columns arrive later through the DataSet's
        ''' Merge, and InitVars must then bind the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Re-binds every column field by name after the columns were added from outside, such as
        ''' by Merge or Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcP34ParIva = MyBase.Columns("P34ParIva")
            Me.dcP34Imp = MyBase.Columns("P34Imp")
            Me.dcP34Provenienza = MyBase.Columns("P34Provenienza")
            Me.dcP34ProStato = MyBase.Columns("P34ProStato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns, so assigning a longer value raises
            ' ArgumentException. For example, "AB" is rejected here because the limit is 1.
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
            ' The "PK" extended property marks only the three Chiave columns. Sys_NumArc and
            ' Sys_Identity are part of the unique key below but carry no such mark.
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
            ' Numeric columns get no MaxLength; their range comes from the column type, such as
            ' Int16 here and Int64 for P34Imp.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcP34ParIva = New DataColumn("P34ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcP34ParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcP34ParIva)
            Me.dcP34Imp = New DataColumn("P34Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP34Imp)
            Me.dcP34Provenienza = New DataColumn("P34Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP34Provenienza)
            Me.dcP34ProStato = New DataColumn("P34ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP34ProStato)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Auto-increment fills the value when a row is created. With seed 1 and step 1, a new
            ' table's first row gets 1 and its second row gets 2.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default and no auto-increment, so a row must be given a
            ' Sys_NumDic before it is added, or the add fails.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this five-column constraint the table's primary key, which
            ' Rows.Find in FindByKey needs. The column order here is the order FindByKey passes
            ' its values.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_108", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property P34ParIvaColumn() As DataColumn
            Get
                Return Me.dcP34ParIva
            End Get
        End Property

        Public ReadOnly Property P34ImpColumn() As DataColumn
            Get
                Return Me.dcP34Imp
            End Get
        End Property

        Public ReadOnly Property P34ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcP34Provenienza
            End Get
        End Property

        Public ReadOnly Property P34ProStatoColumn() As DataColumn
            Get
                Return Me.dcP34ProStato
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
        ''' Counts every row in the collection, including rows marked as deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; this cast works because NewRowFromBuilder makes
        ''' every row it creates a _740_108Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_108Row
            Get
                Return CType(Me.Rows(index), _740_108Row)
            End Get
        End Property

#If Not BREEZE Then
        ''' <summary>
        ''' Same re-binding as the DataSet's Clone: the cloned table's cached column fields are
        ''' pointed at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_108DataTable = CType(MyBase.Clone, _740_108DataTable)
            cln.InitVars()
            Return cln
        End Function
#End If

        ''' <summary>
        ''' The row is detached until Add_740_108Row is called, yet its Sys_Identity is already
        ''' assigned by auto-increment.
        ''' </summary>
        Public Function New_740_108Row() As _740_108Row
            Return CType(Me.NewRow, _740_108Row)
        End Function

        Public Sub Remove_740_108Row(ByVal row As _740_108Row)
            ' Rows.Remove works like Delete followed by AcceptChanges, so the row is dropped
            ' outright and no pending deletion is left for change tracking.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_108Row(ByVal row As _740_108Row)
            ' Fails on a duplicate five-column key while constraints are enforced, and fails when
            ' Sys_NumDic was left null.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as untyped DataRow objects, so callers must cast each one to
            ' _740_108Row.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            ' DataTable calls this for every row it creates, which is why the CType casts to
            ' _740_108Row elsewhere always hold.
            Return New _740_108Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_108Row)
        End Function

        ''' <summary>
        ''' All five key parts must match, in constraint order. It returns Nothing when no row has
        ''' that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_108Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_108Row)
        End Function

    End Class
    '''<summary>
    '''Definizione di una riga della tabella 740_108
    '''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_108Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cached once so each property can reach its column objects without casting
        ''' again.
        ''' </summary>
        Private dt740_108 As _740_108DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast is valid because only _740_108DataTable builds rows through this
            ' constructor.
            Me.dt740_108 = CType(Me.Table, _740_108DataTable)
        End Sub


        '''TipoControllo:String
        Public Property FLAG() As String
            Get
                ' Each getter passes the raw field value, which may be DBNull, together with the
                ' column name to a base helper that converts it to the property's type.
                Return MyBase.GetFieldString(Me(dt740_108.FLAGColumn), dt740_108.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter hands the current value, the new value and the column name to the
                ' base SetField rather than writing the column directly.
                MyBase.SetField(Me(dt740_108.FLAGColumn), Value, dt740_108.FLAGColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.DatVarColumn), dt740_108.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.DatVarColumn), Value, dt740_108.DatVarColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.OraVarColumn), dt740_108.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.OraVarColumn), Value, dt740_108.OraVarColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.FlagEditColumn), dt740_108.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.FlagEditColumn), Value, dt740_108.FlagEditColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.ChiavePadreDicColumn), dt740_108.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.ChiavePadreDicColumn), Value, dt740_108.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.ChiavePadreCustomColumn), dt740_108.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.ChiavePadreCustomColumn), Value, dt740_108.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.ChiaveCustomColumn), dt740_108.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.ChiaveCustomColumn), Value, dt740_108.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int16
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_108.CalcoloColumn), dt740_108.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_108.CalcoloColumn), Value, dt740_108.CalcoloColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property P34ParIva() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.P34ParIvaColumn), dt740_108.P34ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.P34ParIvaColumn), Value, dt740_108.P34ParIvaColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int64
        Public Property P34Imp() As Long
            Get
                ' The plain getter always passes False as the base helper's third argument.
                Return MyBase.GetFieldlong(Me(dt740_108.P34ImpColumn), dt740_108.P34ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_108.P34ImpColumn), Value, dt740_108.P34ImpColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int64
        Public ReadOnly Property P34Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload lets the caller choose the flag passed to the base helper; it has
                ' no setter.
                Return MyBase.GetFieldlong(Me(dt740_108.P34ImpColumn), dt740_108.P34ImpColumn.ColumnName, bolNegative)
            End Get
        End Property


        '''TipoControllo:Int16
        Public Property P34Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_108.P34ProvenienzaColumn), dt740_108.P34ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the text "0|1|2". Because the digits are split by
                ' bars, only 0, 1 and 2 pass. For example, 5 gives "5", which is not found, and 12
                ' gives "12", which is also absent.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P34Provenienza della tabella 740_108", Value.ToString))
                    ' A rejected value only shows a message box and leaves the field unchanged, so
                    ' the caller gets no exception or return value to detect it.
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_108.P34ProvenienzaColumn), Value, dt740_108.P34ProvenienzaColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int16
        Public Property P34ProStato() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_108.P34ProStatoColumn), dt740_108.P34ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_108.P34ProStatoColumn), Value, dt740_108.P34ProStatoColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:String
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_108.Sys_NumArcColumn), dt740_108.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_108.Sys_NumArcColumn), Value, dt740_108.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int32
        Public Property Sys_Identity() As Integer
            Get
                ' The setter can overwrite the auto-incremented value, and the new value is still
                ' checked against the five-column primary key.
                Return MyBase.GetFieldInt(Me(dt740_108.Sys_IdentityColumn), dt740_108.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_108.Sys_IdentityColumn), Value, dt740_108.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        '''TipoControllo:Int32
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic does not allow nulls, so a row added without it fails at the
                ' Add_740_108Row call.
                Return MyBase.GetFieldInt(Me(dt740_108.Sys_NumDicColumn), dt740_108.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_108.Sys_NumDicColumn), Value, dt740_108.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class

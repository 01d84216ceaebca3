''' <summary>
''' Defines a typed DataSet holding one table, 740_267, whose nested table and row classes give
''' column-typed access to its fifteen columns. A new instance builds the table through InitClass. A
''' deserialized instance rebuilds the table from the stored XmlSchema string, merges it in, and
''' then InitVars binds the cached table and column fields. Every row property reads those cached
''' fields, so any path that creates or replaces the table (deserialization, Clone) must run
''' InitVars before rows are touched. Rows are keyed on five columns through a primary-key unique
''' constraint, which FindByKey searches.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_267
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  ''' <summary>
  ''' Typed handle to the 740_267 table, returned by the _740_267 property. It is set by InitClass
  ''' for a new dataset, and by InitVars after deserialization or Clone.
  ''' </summary>
  Private dt740_267 As _740_267DataTable

  ''' <summary>
  ''' Builds a dataset whose single table has the full column set and key constraint created by the
  ''' table's InitClass.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Deserialization constructor: the table layout comes from the XML schema string stored under
  ''' XmlSchema, not from InitClass.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' GetValue throws when the entry is absent, so the Else branch below runs only when the stored
    ' value is Nothing.
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet()
      ' The schema is parsed into a scratch DataSet first, so its definitions can be copied over
      ' without building this instance's collections by hand.
      ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If Not (ds.Tables("740_267") Is Nothing) Then
        ' The typed table takes only the schema table's name here; its columns arrive in the Merge
        ' below.
        Me.Tables.Add(New _740_267DataTable(ds.Tables("740_267")))
      End If

      ' The name and constraint enforcement follow what was serialized, not the values InitClass
      ' would set.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merge matches tables by name, and MissingSchemaAction.Add copies the scratch dataset's
      ' columns and constraints into them, including the column-less typed table added above.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must run after Merge, because only then do the columns exist for the table's InitVars to
      ' bind; before it, every column field is Nothing.
      Me.InitVars()
    Else
      ' No schema stored: fall back to the same layout as the parameterless constructor.
      Me.InitClass()
    End If
    ' Called last, once the table and its column fields are in place.
    MyBase.GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Re-binds dt740_267 to whatever table is registered under the name 740_267 and, if there is
  ''' one, lets it bind its own column fields. A missing table leaves the field Nothing; a table of
  ''' another class under that name makes the CType throw InvalidCastException.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_267 = CType(Tables("740_267"), _740_267DataTable)

    If Not (Me.dt740_267 Is Nothing) Then
      Me.dt740_267.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds740_267"
    ' With enforcement on, the five-column key and the non-null columns are checked as rows are
    ' added or changed.
    Me.EnforceConstraints = True

    ' The table is created and registered together, so the field and the Tables collection refer
    ' to the same object from the start.
    Me.dt740_267 = New _740_267DataTable()
    Me.Tables.Add(dt740_267)
  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection out of property serialization; the constructors
  ''' rebuild it instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Scans the tables for one whose runtime type equals objtype exactly; base and derived types do
  ''' not match. For example, GetType(_740_267DataTable) returns this dataset's table, while
  ''' GetType(DataTable) returns Nothing. The first match wins, and the cast throws if that table
  ''' does not derive from DataTableBase.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim dt As DataTable

    For Each dt In Tables
      If dt.GetType.Equals(objtype) Then
        Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next

    Return Nothing
  End Function

  ReadOnly Property _740_267() As _740_267DataTable
    Get
      Return dt740_267
    End Get
  End Property

  ''' <summary>
  ''' The cast relies on the base Clone returning an instance of this runtime type. InitVars then
  ''' points the clone's cached field at the table actually held in the clone's Tables collection.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_267 = CType(MyBase.Clone, ds740_267)

    cln.InitVars()

    Return cln
  End Function


  '''-----------------------------------------------------------------------------
  ''' <summary>
  '''  Represents the strongly named DataTable class.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_267DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column handles cached for the row properties. InitClass creates them for a new table;
    ''' InitVars looks them up by name for a table whose columns came from a schema or from cloning.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalcolo As DataColumn
    Private dcS_CodFis As DataColumn
    Private dcS_Provenienza As DataColumn
    Private dcS_Stato As DataColumn
    Private dcS_Reddito As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the full column set, then sets the base-class properties; both constructors assign
    ''' the same literal values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_267")
      Me.InitClass()

      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Used by the dataset's deserialization constructor. Only the name is taken from the given
    ''' table and InitClass is not called, so the table has no columns until the dataset's Merge
    ''' adds them and InitVars binds the fields.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)

      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks each column up by name. Columns(name) yields Nothing for an absent name, so a schema
    ''' lacking a column leaves its field Nothing, and the matching row property then fails when
    ''' used.
    ''' </summary>
    Friend Sub InitVars()
      Me.dcFLAG = Me.Columns("FLAG")
      Me.dcDatVar = Me.Columns("DatVar")
      Me.dcOraVar = Me.Columns("OraVar")
      Me.dcFlagEdit = Me.Columns("FlagEdit")
      Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
      Me.dcCalcolo = Me.Columns("Calcolo")
      Me.dcS_CodFis = Me.Columns("S_CodFis")
      Me.dcS_Provenienza = Me.Columns("S_Provenienza")
      Me.dcS_Stato = Me.Columns("S_Stato")
      Me.dcS_Reddito = Me.Columns("S_Reddito")
      Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
      Me.dcSys_Identity = Me.Columns("Sys_Identity")
      Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order and then the key constraint. The constraint comes last
    ''' because it references the column objects created above.
    ''' </summary>
    Private Sub InitClass()
      Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced on assignment: storing a two-character string in FLAG throws
      ' ArgumentException.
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
      ' The PK extended property only tags the column for other code; the key itself is defined by
      ' the constraint at the end.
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
      Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcCalcolo)
      Me.dcS_CodFis = New DataColumn("S_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcS_CodFis.MaxLength = 11
      Me.Columns.Add(Me.dcS_CodFis)
      Me.dcS_Provenienza = New DataColumn("S_Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcS_Provenienza)
      Me.dcS_Stato = New DataColumn("S_Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcS_Stato)
      Me.dcS_Reddito = New DataColumn("S_Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.dcS_Reddito)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' The table fills Sys_Identity when a row is created. With seed 1 and step 1, the first new
      ' row gets 1, the next 2, and so on within this table instance.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default and rejects DBNull, so a caller must set it before the row is
      ' added, or the add throws NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(Me.dcSys_NumDic)
      ' The True argument makes this constraint the primary key. The five columns ChiavePadreDic,
      ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity therefore become
      ' non-nullable, and Rows.Find in FindByKey searches them in this order. Two rows that agree
      ' on all five values violate the constraint.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_267", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' These properties expose the cached column objects; each returns Nothing until InitClass or
    ''' InitVars has run.
    ''' </summary>
    ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property

    ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property

    ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property

    ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property

    ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property

    ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property

    ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property

    ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return Me.dcCalcolo
      End Get
    End Property

    ReadOnly Property S_CodFisColumn() As DataColumn
      Get
        Return Me.dcS_CodFis
      End Get
    End Property

    ReadOnly Property S_ProvenienzaColumn() As DataColumn
      Get
        Return Me.dcS_Provenienza
      End Get
    End Property

    ReadOnly Property S_StatoColumn() As DataColumn
      Get
        Return Me.dcS_Stato
      End Get
    End Property

    ReadOnly Property S_RedditoColumn() As DataColumn
      Get
        Return Me.dcS_Reddito
      End Get
    End Property

    ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property

    ''' <summary>
    ''' Current row count, which includes rows marked deleted but not yet accepted.
    ''' </summary>
    ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The cast holds because NewRowFromBuilder creates only _740_267Row objects. An index outside
    ''' 0 to Count-1 throws.
    ''' </summary>
    Default ReadOnly Property Item(ByVal index As Integer) As _740_267Row
      Get
        Return CType(Me.Rows(index), _740_267Row)
      End Get
    End Property

    ''' <summary>
    ''' The clone's columns are new objects, so InitVars must re-point the cached column fields at
    ''' them instead of at this table's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_267DataTable = CType(MyBase.Clone, _740_267DataTable)

      cln.InitVars()

      Return cln
    End Function

    ''' <summary>
    ''' The returned row is detached and already holds its next Sys_Identity value; it is not part
    ''' of Rows until it is passed to Add_740_267Row.
    ''' </summary>
    Public Function New_740_267Row() As _740_267Row
      Return CType(Me.NewRow, _740_267Row)
    End Function

    ''' <summary>
    ''' Rows.Remove deletes the row and accepts the change at once, so the removal is not kept as a
    ''' pending delete.
    ''' </summary>
    Public Sub Remove_740_267Row(ByVal row As _740_267Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding runs the constraint checks: a null or duplicate key, or a null Sys_NumDic, throws
    ''' here.
    ''' </summary>
    Public Sub Add_740_267Row(ByVal row As _740_267Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates Rows directly, so For Each over the table yields its rows, including ones marked
    ''' deleted.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Together with GetRowType, makes NewRow and row loading produce _740_267Row instances, which
    ''' the casts in Item and FindByKey rely on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_267Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_267Row)
    End Function

    ''' <summary>
    ''' Key values must be given in the constraint's column order. For example, FindByKey("A001",
    ''' "X01", "Y01", "001", 1) returns the row holding exactly those five values, or Nothing if no
    ''' row matches.
    ''' </summary>
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_267Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_267Row)
    End Function
  End Class


  '''-----------------------------------------------------------------------------
  ''' <summary>
  '''  Represents strongly named DataRow class.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_267Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The row's own typed table, cast once in the constructor so that each property reaches its
    ''' cached column directly.
    ''' </summary>
    Private dt740_267 As _740_267DataTable

    ''' <summary>
    ''' Reached through NewRowFromBuilder, where Me.Table is the typed table, so the cast succeeds.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.new(rb)
      Me.dt740_267 = CType(Me.Table, _740_267DataTable)
    End Sub

    ''' <summary>
    ''' Every property below follows the same pattern. It reads the cell into objLocal, hands it
    ''' with the column name to a base-class helper, then writes objLocal back into the cell. The
    ''' write-back follows the helper call, so the cell ends up holding whatever objLocal refers to
    ''' when the helper returns. Reading a cell of a deleted row throws.
    ''' </summary>
    Property FLAG() As String
            Get
                Dim objCol As DataColumn = dt740_267.FLAGColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.FLAGColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.FLAGColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    ' SetField receives the current cell value, the new value and the column name;
                    ' only the write-back on the next line changes the row, and MaxLength is
                    ' checked there.
                    Me.SetField(objLocal, Value, Me.dt740_267.FLAGColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property DatVar() As String
            Get
                Dim objCol As DataColumn = dt740_267.DatVarColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.DatVarColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.DatVarColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.DatVarColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property OraVar() As String
            Get
                Dim objCol As DataColumn = dt740_267.OraVarColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.OraVarColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.OraVarColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.OraVarColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property FlagEdit() As String
            Get
                Dim objCol As DataColumn = dt740_267.FlagEditColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.FlagEditColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.FlagEditColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.FlagEditColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property ChiavePadreDic() As String
            Get
                Dim objCol As DataColumn = dt740_267.ChiavePadreDicColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.ChiavePadreDicColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
        Dim objCol As DataColumn = dt740_267.ChiavePadreDicColumn
        With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.ChiavePadreDicColumn.ColumnName)
                    ' For a row already in the table, writing a key column rechecks the
                    ' five-column key, so a value that duplicates another row's key throws
                    ' ConstraintException here.
                    .Item(objCol) = objLocal
                End With
      End Set
        End Property

    Property ChiavePadreCustom() As String
            Get
                Dim objCol As DataColumn = dt740_267.ChiavePadreCustomColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.ChiavePadreCustomColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
        Dim objCol As DataColumn = dt740_267.ChiavePadreCustomColumn
        With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.ChiavePadreCustomColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
      End Set
        End Property

    Property ChiaveCustom() As String
            Get
                Dim objCol As DataColumn = dt740_267.ChiaveCustomColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.ChiaveCustomColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
        Dim objCol As DataColumn = dt740_267.ChiaveCustomColumn
        With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.ChiaveCustomColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
      End Set
        End Property

    Property Calcolo() As Int16
            Get
                Dim objCol As DataColumn = dt740_267.CalcoloColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As Int16 = Me.GetFieldShort(objLocal, Me.dt740_267.CalcoloColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As Int16)
                Dim objCol As DataColumn = dt740_267.CalcoloColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.CalcoloColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property S_CodFis() As String
            Get
                Dim objCol As DataColumn = dt740_267.S_CodFisColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.S_CodFisColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.S_CodFisColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    ' S_CodFis has MaxLength 11, so a longer string throws on this write-back.
                    Me.SetField(objLocal, Value, Me.dt740_267.S_CodFisColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property S_Provenienza() As Int16
      Get
                Dim objCol As DataColumn = dt740_267.S_ProvenienzaColumn
                With Me
                    Dim objLocal1 As Object = .Item(objCol)
                    Dim ret As Int16 = Me.GetFieldShort(objLocal1, Me.dt740_267.S_ProvenienzaColumn.ColumnName)
                    .Item(objCol) = objLocal1
                    Return ret
                End With
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring match on Value's text, and an Int16 never prints the
                ' separator, so only 0 and 1 pass. For example, 1 gives "1", which is found; 2
                ' gives "2" and 10 gives "10", which are not. A rejected value shows a message box
                ' and leaves the cell unchanged, with no exception raised to the caller.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Provenienza della tabella 740_267", Value.ToString))
                Else
                    Dim objCol As DataColumn = dt740_267.S_ProvenienzaColumn
                    With Me
                        Dim objLocal1 As Object = .Item(objCol)
                        Me.SetField(objLocal1, Value, Me.dt740_267.S_ProvenienzaColumn.ColumnName)
                        .Item(objCol) = objLocal1
                    End With
                End If
            End Set
        End Property

    Property S_Stato() As Int16
            Get
                Dim objCol As DataColumn = dt740_267.S_StatoColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As Int16 = Me.GetFieldShort(objLocal, Me.dt740_267.S_StatoColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As Int16)
                Dim objCol As DataColumn = dt740_267.S_StatoColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.S_StatoColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property S_Reddito() As Long
            Get
                Dim objCol As DataColumn = dt740_267.S_RedditoColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    ' The plain getter passes False as the third GetFieldlong argument; the
                    ' indexed overload below lets the caller choose that flag.
                    Dim ret As Long = Me.GetFieldlong(objLocal, Me.dt740_267.S_RedditoColumn.ColumnName, False)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As Long)
                Dim objCol As DataColumn = dt740_267.S_RedditoColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.S_RedditoColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of S_Reddito that forwards bolNegative to GetFieldlong; assignments
        ''' go through the parameterless property.
        ''' </summary>
        ReadOnly Property S_Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Dim objCol As DataColumn = dt740_267.S_RedditoColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As Long = Me.GetFieldlong(objLocal, Me.dt740_267.S_RedditoColumn.ColumnName, bolNegative)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
        End Property

    Property Sys_NumArc() As String
            Get
                Dim objCol As DataColumn = dt740_267.Sys_NumArcColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As String = Me.GetFieldString(objLocal, Me.dt740_267.Sys_NumArcColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As String)
                Dim objCol As DataColumn = dt740_267.Sys_NumArcColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.Sys_NumArcColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property Sys_Identity() As Integer
            Get
                Dim objCol As DataColumn = dt740_267.Sys_IdentityColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As Int32 = Me.GetFieldInt(objLocal, Me.dt740_267.Sys_IdentityColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As Integer)
                Dim objCol As DataColumn = dt740_267.Sys_IdentityColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    ' Sys_Identity is normally set by auto-increment. Setting it by hand changes
                    ' part of the primary key, which is rechecked on this write-back for a row
                    ' already in the table.
                    Me.SetField(objLocal, Value, Me.dt740_267.Sys_IdentityColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

    Property Sys_NumDic() As Integer
            Get
                Dim objCol As DataColumn = dt740_267.Sys_NumDicColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Dim ret As Int32 = Me.GetFieldInt(objLocal, Me.dt740_267.Sys_NumDicColumn.ColumnName)
                    .Item(objCol) = objLocal
                    Return ret
                End With
            End Get
            Set(ByVal Value As Integer)
                ' Set this before the row is added with Add_740_267Row, because the column rejects
                ' DBNull.
                Dim objCol As DataColumn = dt740_267.Sys_NumDicColumn
                With Me
                    Dim objLocal As Object = .Item(objCol)
                    Me.SetField(objLocal, Value, Me.dt740_267.Sys_NumDicColumn.ColumnName)
                    .Item(objCol) = objLocal
                End With
            End Set
        End Property

  End Class

End Class

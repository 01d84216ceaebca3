''' <summary>
''' Typed data set holding one table, "740_037", whose rows expose each column through typed
''' properties. The outer class either builds the table from scratch (parameterless constructor,
''' then InitClass) or, when deserialized, rebuilds it from an XML schema string and merges that
''' schema in. Either way the set's table field and the table's column fields must then be bound,
''' and InitVars does that binding. The nested table class defines thirteen columns and a
''' five-column primary key used by FindByKey, and it creates typed rows through NewRowFromBuilder.
''' Each row property routes reads and writes through helpers of the base row class, and Clone on
''' both the set and the table re-runs InitVars so that the copy's fields point at its own objects.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_037
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  ''' <summary>
  ''' Cached reference to the single table, set by InitClass or InitVars and returned by the
  ''' _740_037 property; it stays Nothing if a deserialized schema lacked the table.
  ''' </summary>
  Private dt740_037 As _740_037DataTable

  Public Sub New()
    MyBase.New()

    ' InitClass creates the table with all its columns and its key, so a new instance is usable
    ' without any schema.
    Me.InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    ' The "XmlSchema" entry decides the path: with a schema the table is rebuilt from it, and
    ' without one the set is built exactly as a new instance.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If strSchema IsNot Nothing Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      If ds.Tables("740_037") IsNot Nothing Then
        ' The typed table made from the schema table copies only its name; its columns arrive
        ' through the Merge below, which with MissingSchemaAction.Add adds every column the schema
        ' defines.
        Me.Tables.Add(New _740_037DataTable(ds.Tables("740_037")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Because the typed table was added first, the schema's columns are merged into it rather
      ' than arriving in a plain DataTable of the same name, which the cast in InitVars could not
      ' accept.
      Me.Merge(ds, False, Data.MissingSchemaAction.Add)
      ' InitClass does not run on this branch, so without this call every cached column field
      ' would remain Nothing after the Merge.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    ' Called last in both branches, once the table structure is already in place.
    MyBase.GetSerializationData(info, context)
  End Sub


  Friend Sub InitVars()
    ' CType throws if a table with this name exists but is not the typed class; if the table is
    ' absent the field becomes Nothing and the table-level InitVars is skipped.
    Me.dt740_037 = CType(MyBase.Tables("740_037"), _740_037DataTable)
    If Me.dt740_037 IsNot Nothing Then Me.dt740_037.InitVars()
  End Sub

  Private Sub InitClass()
    MyBase.DataSetName = "ds740_037"
    ' With EnforceConstraints on, the table's unique key is checked on every row add and on every
    ' key change.
    MyBase.EnforceConstraints = True

    Me.dt740_037 = New _740_037DataTable()
    MyBase.Tables.Add(Me.dt740_037)
  End Sub

  '*** 05/05/2006 - modificato ShouldSerializeTables perchè la LoadDatasetFromXML mancante
  '*** del campo Schema veniva inserita in automatico nella Retrieve falsando i risultati
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' Reports the Tables collection as not needing serialization; the structure comes back from
    ' InitClass or from the XmlSchema entry.
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' Same for relations, of which this set defines none.
    Return False 'mettere a true se serve
  End Function

  'sostituisco il ritorno del metodo con un dataTableBase
  Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    ' Compares exact runtime types with Object.Equals, so passing a base or derived type finds
    ' nothing, and no match returns Nothing; for example, GetType(_740_037DataTable) returns the
    ' table added by InitClass.
    For Each dt As System.Data.DataTable In MyBase.Tables
      If Object.Equals(dt.GetType, objtype) Then
        Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
      End If
    Next
    Return Nothing
  End Function

#Region " _740_037 DataTable "

  Public ReadOnly Property _740_037() As _740_037DataTable
    Get
      ' Returns Nothing when a deserialized schema had no such table.
      Return Me.dt740_037
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataSet
    ' InitVars then points the copy's field at the copy's own table, so _740_037 on the clone
    ' never returns the original's table.
    Dim cln As ds740_037 = CType(MyBase.Clone, ds740_037)
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _740_037DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

   ''' <summary>
   ''' Cached column references, filled by InitClass when the table is built from scratch or looked
   ''' up by name in InitVars; the ...Column properties return them.
   ''' </summary>
   Private dcFLAG As DataColumn
   Private dcDatVar As DataColumn
   Private dcOraVar As DataColumn
   Private dcFlagEdit As DataColumn
   Private dcChiavePadreDic As DataColumn
   Private dcChiavePadreCustom As DataColumn
   Private dcChiaveCustom As DataColumn
   Private dcChiaveMov As DataColumn
   Private dcCodFis As DataColumn
   Private dcPlusv As DataColumn
   Private dcSys_NumArc As DataColumn
   Private dcSys_Identity As DataColumn
   Private dcSys_NumDic As DataColumn

    Friend Sub New()
      ' InitClass adds the columns and the key before the base properties are set.
      MyBase.New("740_037")
      Me.InitClass()
      ' Database name, year, schema, update order and program namespace are fixed for this table;
      ' both constructors set the same values.
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento =    0
      MyBase.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Used on the schema path: only the table name is taken, with no columns or constraints, which
    ''' are left to the caller's Merge.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      MyBase.NomeDatabase = "TELROTRO-2025"
      MyBase.YearForDbUnico = "2025"
      MyBase.Schema = ""
      MyBase.OrdineAggiornamento =    0
      MyBase.ProgramNs = "daltadex"
    End Sub

    Friend Sub InitVars()
      ' Columns("...") returns Nothing for a name that is not present, so after a partial schema
      ' the matching field and ...Column property are Nothing rather than raising here.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
      Me.dcCodFis = MyBase.Columns("CodFis")
      Me.dcPlusv = MyBase.Columns("Plusv")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      ' MaxLength makes the table reject a longer string on assignment; for example, DatVar takes
      ' at most 6 characters and CodFis 16.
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
      ' The "PK" extended property marks four key columns; Sys_NumArc is part of the unique key
      ' below but carries no such mark.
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
      Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveMov.MaxLength = 4
      Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(Me.dcChiaveMov)
      Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCodFis.MaxLength = 16
      MyBase.Columns.Add(Me.dcCodFis)
      ' Plusv is Int64 and has no MaxLength, so only its type limits its values.
      Me.dcPlusv = New DataColumn("Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcPlusv)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      ' Seeded at 1 with step 1: the first row created in this table instance gets 1, the next 2,
      ' and so on.
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Not nullable, with no default or auto-increment, so a row added before Sys_NumDic is set
      ' fails with NoNullAllowedException.
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)
      ' An upper bound of 4 gives five elements, holding the key columns in the order FindByKey
      ' expects its arguments.
      Dim pk740_037(4) As DataColumn
      pk740_037(0) = Me.dcChiavePadreDic
      pk740_037(1) = Me.dcChiavePadreCustom
      pk740_037(2) = Me.dcChiaveCustom
      pk740_037(3) = Me.dcChiaveMov
      pk740_037(4) = Me.dcSys_NumArc
      ' The True argument makes this the table's primary key, which Rows.Find needs and which also
      ' forbids null in those five columns; a second row with the same five values is rejected.
      Dim Uqc740_037 As New UniqueConstraint("Uqc740_037", pk740_037, True)
      MyBase.Constraints.Add(Uqc740_037)
    End Sub


    ''' <summary>
    ''' Each ...Column property returns the cached field, which is Nothing if InitVars found no such
    ''' column.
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
    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return Me.dcCodFis
      End Get
    End Property
    Public ReadOnly Property PlusvColumn() As DataColumn
      Get
        Return Me.dcPlusv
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

  Public ReadOnly Property Count() As Integer
    Get
      ' Counts every row in the collection, including rows marked deleted but not yet accepted.
      Return MyBase.Rows.Count
    End Get
  End Property

    Public ReadOnly Property Item(ByVal index As Integer) As _740_037Row
      Get
        ' Throws IndexOutOfRangeException outside 0 to Count-1; the cast holds because
        ' NewRowFromBuilder makes every row of this type.
        Return CType(MyBase.Rows(index), _740_037Row)
      End Get
    End Property

  Public Overrides Function Clone() As DataTable
    ' Rebinds the cloned table's column fields to its own columns; otherwise they would be Nothing
    ' or point at the original's columns.
    Dim cln As _740_037DataTable = CType(MyBase.Clone, _740_037DataTable)
    cln.InitVars()
    Return cln
End Function

    Public Function New_740_037Row() As _740_037Row
      ' The row is detached: it has the table's columns and its Sys_Identity value, but it is not
      ' in Rows until Add_740_037Row is called.
      Return CType(Me.NewRow, _740_037Row)
    End Function

  Public Sub Remove_740_037Row(ByVal row As _740_037Row)
    MyBase.Rows.Remove(row)
  End Sub

          Public Sub Add_740_037Row(ByVal row As _740_037Row)
            ' Adding checks MaxLength, nulls and the unique key; a clash throws and the row stays
            ' detached.
            MyBase.Rows.Add(row)
          End Sub

  Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
    ' Yields rows typed as Object; each one is a _740_037Row.
    Return MyBase.Rows.GetEnumerator
  End Function


  Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
    ' The table calls this whenever it creates a row, which is what makes every row here typed.
    Return New _740_037Row(builder)
  End Function

  Protected Overrides Function GetRowType() As System.Type
    ' Tells the base which row type this table builds, and must agree with NewRowFromBuilder.
    Return GetType(_740_037Row)
  End Function


          Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_037Row
      ' Values must follow the key order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
      ' ChiaveMov, Sys_NumArc; the call returns Nothing when no row matches.
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_037Row)
    End Function
  End Class

#End Region

#Region " _ 740_037Row Rows"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_037Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cached once in the constructor so each property reaches its column without
        ''' casting Table again.
        ''' </summary>
        Private dt740_037 As _740_037DataTable


        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_037 = CType(MyBase.Table, _740_037DataTable)
        End Sub

	Public Property FLAG() As String
		Get
          ' Every property follows the same pattern: read the raw value, convert it through the
          ' base helper, then assign the value back only if it differs from the column. A plain
          ' read therefore leaves the row alone and raises no column-change events.
          Dim fieldIndex As DataColumn = Me.dt740_037.FLAGColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.FLAGColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          ' The column receives objValue as it stands after SetField, not Value directly, and
          ' MaxLength and null checks run on that assignment.
          Dim fieldIndex As DataColumn = Me.dt740_037.FLAGColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.FLAGColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property DatVar() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.DatVarColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.DatVarColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.DatVarColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.DatVarColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property OraVar() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.OraVarColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.OraVarColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.OraVarColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.OraVarColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property FlagEdit() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.FlagEditColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.FlagEditColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.FlagEditColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.FlagEditColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property ChiavePadreDic() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiavePadreDicColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.ChiavePadreDicColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiavePadreDicColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          ' On an attached row, changing a key value re-checks the five-column unique key and
          ' throws on a duplicate.
          MyBase.SetField(objValue, Value, Me.dt740_037.ChiavePadreDicColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property ChiavePadreCustom() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiavePadreCustomColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.ChiavePadreCustomColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiavePadreCustomColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.ChiavePadreCustomColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property ChiaveCustom() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiaveCustomColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.ChiaveCustomColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiaveCustomColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.ChiaveCustomColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property ChiaveMov() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiaveMovColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.ChiaveMovColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.ChiaveMovColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.ChiaveMovColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property CodFis() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.CodFisColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.CodFisColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.CodFisColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.CodFisColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public Property Plusv() As Int64
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.PlusvColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          ' This overload always passes False as the third argument to GetFieldlong, while the
          ' indexed overload below passes the caller's flag instead.
          Dim result as Int64 =  MyBase.GetFieldlong(objValue, Me.dt740_037.PlusvColumn.ColumnName, false)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.PlusvColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.PlusvColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
	Public ReadOnly Property Plusv(ByVal bolNegative As Boolean) As Int64
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.PlusvColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          ' Same read as Plusv, but the caller chooses the flag; the property is read-only, so
          ' writes go through the parameterless Plusv.
          Dim result as Int64 =  MyBase.GetFieldlong(objValue, Me.dt740_037.PlusvColumn.ColumnName, bolNegative)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
	End Property
	Public Property Sys_NumArc() As String
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_NumArcColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          Dim result as String =  MyBase.GetFieldString(objValue, Me.dt740_037.Sys_NumArcColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_NumArcColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.Sys_NumArcColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
    	Public Property Sys_Identity() As Int32
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_IdentityColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          ' Setting this property by hand overrides the value the auto-increment assigned when the
          ' row was created.
          Dim result as Int32 =  MyBase.GetFieldInt(objValue, Me.dt740_037.Sys_IdentityColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_IdentityColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.Sys_IdentityColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property
    	Public Property Sys_NumDic() As Int32
		Get
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_NumDicColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          ' Sys_NumDic must be set through this setter before the row is added, since the column
          ' allows no null.
          Dim result as Int32 =  MyBase.GetFieldInt(objValue, Me.dt740_037.Sys_NumDicColumn.ColumnName)
          If Not Object.Equals(MyBase.Item(fieldIndex), objValue) Then MyBase.Item(fieldIndex) = objValue
          Return result
		End Get
		Set
          Dim fieldIndex As DataColumn = Me.dt740_037.Sys_NumDicColumn
          Dim objValue as Object = MyBase.Item(fieldIndex)
          MyBase.SetField(objValue, Value, Me.dt740_037.Sys_NumDicColumn.ColumnName)
          MyBase.Item(fieldIndex) = objValue
		End Set
	End Property

  End Class

#End Region

End Class

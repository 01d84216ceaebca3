' Defines a typed ADO.NET DataSet that holds one table named "740_079", a typed table class that
' builds its thirteen columns and a five-column unique key, and a typed row class whose properties
' read and write each column through helper methods of DataRowBase. A normal construction goes
' through InitClass, which creates the table and adds it to Tables. Deserialization and Clone
' instead rebuild or copy the table, then call InitVars to rebind the cached field to the table
' found by name. The table caches its DataColumn objects the same way, through its own InitClass
' or InitVars. Each row keeps a reference to its owning table so its property accessors can reach
' those cached columns.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlTypes


<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_079
   Inherits DataSetBase

   ''' <summary>
   ''' Cached reference to the single table, set by InitClass or InitVars; it stays Nothing if a
   ''' deserialized schema contains no table named "740_079".
   ''' </summary>
   Private dt740_079 As _740_079DataTable

      Public Sub New()
      MyBase.New()
      InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor: restores the schema from the "XmlSchema" entry when one is
   ''' present, otherwise falls back to building the default table, and only then reads the row
   ''' data.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

   Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
   ' A Nothing schema value leads to InitClass, so the DataSet gets a fresh empty table rather
   ' than a restored one.
   If (Not (XmlSchema) Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XmlSchema)))
      ' Only a table with this exact name is wrapped in the typed class, and that constructor
      ' copies just the name; the Merge below supplies its columns.
      If (Not (ds.Tables("740_079")) Is Nothing) Then
         Me.Tables.Add(New _740_079DataTable(ds.Tables("740_079")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With MissingSchemaAction.Add, Merge adds to this DataSet every column and constraint of
      ' the scratch schema that is not yet present, filling the name-only typed table; InitVars
      ' must follow so the cached fields point at the merged objects.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Me.InitVars()
   Else
      Me.InitClass()
   End If
   ' Row data is read from info after the schema is in place, because the rows need the tables and
   ' columns to exist.
   Me.GetSerializationData(info, context)

End Sub

   ''' <summary>
   ''' Rebinds the cached table by name and then lets the table rebind its columns; a missing table
   ''' leaves the field Nothing and skips the inner call.
   ''' </summary>
   Friend Sub InitVars()
      dt740_079 = MyBase.Tables.Item("740_079")
      If (Not (dt740_079) Is Nothing) Then
         dt740_079.InitVars()
      End If
End Sub

   Private Sub InitClass()
      Me.DataSetName = "ds740_079"
      ' With constraints enforced, the unique key Uqc740_079 is checked on each row add or key
      ' change, and a duplicate key raises a ConstraintException.
      Me.EnforceConstraints = True
      dt740_079 = New _740_079DataTable()
      MyBase.Tables.Add(dt740_079)

End Sub


   ''' <summary>
   ''' Returning False tells serializers that consult this method to skip the Tables collection,
   ''' because the constructors recreate the table.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean

      Return False

   End Function

   ''' <summary>
   ''' Same reasoning for Relations; this DataSet defines none.
   ''' </summary>
   Protected Overrides Function ShouldSerializeRelations() As Boolean

      Return False

   End Function

   ''' <summary>
   ''' Linear scan that compares the exact runtime type, so a subclass of the requested type does
   ''' not match; returns Nothing when no table matches, e.g.
   ''' GetTabellaByType(GetType(_740_079DataTable)) yields the one table.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      For Each dt As DataTable In MyBase.Tables
         If (objtype.Equals(dt.GetType)) Then
            Return dt
         End If
      Next
      Return Nothing
   End Function

   Public ReadOnly Property _740_079() As _740_079DataTable
      Get

         Return dt740_079

      End Get
   End Property

   Public Overrides Function Clone() As System.Data.DataSet
      ' The copy holds new table objects, so InitVars is needed to rebind its cached field;
      ' without it the copy's _740_079 property would return Nothing.
      Dim ds As ds740_079 = CType(MyBase.Clone(), ds740_079)
      ds.InitVars()
      Return ds
   End Function

   ''' <summary>
   ''' Typed table that keeps each DataColumn in a field so row properties avoid name lookups, and
   ''' that enumerates its rows through IEnumerable.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _740_079DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCodFis As DataColumn
      Private dcReddito As DataColumn
      Private dcProvenienza As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

      ''' <summary>
      ''' Builds the columns first, then sets the DataTableBase properties; the literal values are
      ''' passed to the base class unchanged.
      ''' </summary>
      Friend Sub New()
      MyBase.New("740_079")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"

   End Sub

   ''' <summary>
   ''' Used during deserialization: only the name of the given table is taken, not its columns, so
   ''' the column fields stay Nothing until InitVars runs after the Merge.
   ''' </summary>
   Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"

   End Sub

     ''' <summary>
     ''' Looks each column up by name; a name absent from Columns leaves its field Nothing, and the
     ''' matching row property would then fail with a NullReferenceException.
     ''' </summary>
     Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCodFis = MyBase.Columns("CodFis")
      dcReddito = MyBase.Columns("Reddito")
      dcProvenienza = MyBase.Columns("Provenienza")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")

End Sub


   ''' <summary>
   ''' String columns get a MaxLength, and DataColumn rejects longer values, e.g. a 17-character
   ''' value for CodFis, whose limit is 16.
   ''' </summary>
   Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
      ' The "PK" extended property is metadata only, which DataTable itself does not act on; the
      ' enforced key is the constraint added at the end, which also includes Sys_NumArc and
      ' Sys_Identity.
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

      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 16
      MyBase.Columns.Add(dcCodFis)

      ' The numeric columns have no MaxLength and allow DBNull, so a new row leaves them null
      ' until they are set.
      dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddito)

      dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcProvenienza)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      ' Auto-increment gives each new row the next value from seed 1 by step 1, e.g. 1, 2, 3, so
      ' this key part is filled even when callers never set it.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' There is no default value, so a row added without setting Sys_NumDic fails at Rows.Add
      ' with a NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' Passing True makes these five columns the table's PrimaryKey, which also disallows nulls
      ' in them and lets Rows.Find in FindByKey work; the column order here fixes the order of the
      ' Find arguments.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_079", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

   End Sub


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

   Public ReadOnly Property CodFisColumn() As DataColumn
      Get

         Return dcCodFis

      End Get
   End Property

   Public ReadOnly Property RedditoColumn() As DataColumn
      Get

         Return dcReddito

      End Get
   End Property

   Public ReadOnly Property ProvenienzaColumn() As DataColumn
      Get

         Return dcProvenienza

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
   ''' Same as Rows.Count, including rows marked deleted that have not yet been accepted.
   ''' </summary>
   Public ReadOnly Property Count() As Integer
      Get

         Return Me.Rows.Count

      End Get
   End Property

   ''' <summary>
   ''' Casts the row at the index; an index outside 0 to Count-1 throws from the Rows collection.
   ''' </summary>
   Default Public ReadOnly Property Item(ByVal index As Integer) As _740_079Row
      Get

         Return CType(Me.Rows(index), _740_079Row)

      End Get
   End Property

   Public Overloads Overrides Function Clone() As DataTable
      ' The clone has new column objects, so InitVars rebinds the cached fields to them.
      Dim dt As _740_079DataTable = CType(MyBase.Clone(), _740_079DataTable)
      dt.InitVars()
      Return dt

   End Function

      ''' <summary>
      ''' Returns a detached row that already has its Sys_Identity value; it joins the table only
      ''' through Add_740_079Row.
      ''' </summary>
      Public Function New_740_079Row() As _740_079Row

      Return CType(Me.NewRow, _740_079Row)

   End Function

      Public Sub Remove_740_079Row(ByVal row As _740_079Row)

      Me.Rows.Remove(row)

   End Sub

      Public Sub Add_740_079Row(ByVal row As _740_079Row)

      Me.Rows.Add(row)

   End Sub

      ''' <summary>
      ''' Enumerates Rows directly, so For Each yields the rows as Object, to be cast to
      ''' _740_079Row.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

      Return Me.Rows.GetEnumerator()

   End Function

      ''' <summary>
      ''' This override and GetRowType make NewRow and row loading create _740_079Row instances,
      ''' which the casts in Item and New_740_079Row rely on.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

      Return New _740_079Row(builder)

   End Function

      Protected Overrides Function GetRowType() As System.Type

      Return GetType(_740_079Row)

   End Function


      ''' <summary>
      ''' Arguments follow the constraint's column order; the result is Nothing when no row has that
      ''' key, e.g. FindByKey(a, b, c, d, 5) returns only a row whose Sys_Identity is 5 and whose
      ''' four strings match.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_079Row

      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_079Row)

   End Function

End Class

   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _740_079Row
      Inherits DataRowBase

      ''' <summary>
      ''' Owning table, taken from Me.Table once at construction; each accessor below reads its
      ''' column through it.
      ''' </summary>
      Private dt740_079 As _740_079DataTable

      Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_079 = CType(Me.Table, _740_079DataTable)

   End Sub


   Public Property FLAG() As String
      Get
         ' Each getter passes the current cell value and the column name to a DataRowBase helper,
         ' and each setter passes the cell, the new value and the name to SetField; the conversion
         ' rules are those of the helpers.
         Dim dc As DataColumn = dt740_079.FLAGColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.FLAGColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.FLAGColumn), Value, dt740_079.FLAGColumn.ColumnName)
      End Set
   End Property

   Public Property DatVar() As String
      Get
         Dim dc As DataColumn = dt740_079.DatVarColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.DatVarColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.DatVarColumn), Value, dt740_079.DatVarColumn.ColumnName)
      End Set
   End Property

   Public Property OraVar() As String
      Get
         Dim dc As DataColumn = dt740_079.OraVarColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.OraVarColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.OraVarColumn), Value, dt740_079.OraVarColumn.ColumnName)
      End Set
   End Property

   Public Property FlagEdit() As String
      Get
         Dim dc As DataColumn = dt740_079.FlagEditColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.FlagEditColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.FlagEditColumn), Value, dt740_079.FlagEditColumn.ColumnName)
      End Set
   End Property

   Public Property ChiavePadreDic() As String
      Get
         Dim dc As DataColumn = dt740_079.ChiavePadreDicColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.ChiavePadreDicColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.ChiavePadreDicColumn), Value, dt740_079.ChiavePadreDicColumn.ColumnName)
      End Set
   End Property

   Public Property ChiavePadreCustom() As String
      Get
         Dim dc As DataColumn = dt740_079.ChiavePadreCustomColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.ChiavePadreCustomColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.ChiavePadreCustomColumn), Value, dt740_079.ChiavePadreCustomColumn.ColumnName)
      End Set
   End Property

   Public Property ChiaveCustom() As String
      Get
         Dim dc As DataColumn = dt740_079.ChiaveCustomColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.ChiaveCustomColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.ChiaveCustomColumn), Value, dt740_079.ChiaveCustomColumn.ColumnName)
      End Set
   End Property

   Public Property CodFis() As String
      Get
         Dim dc As DataColumn = dt740_079.CodFisColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.CodFisColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.CodFisColumn), Value, dt740_079.CodFisColumn.ColumnName)
      End Set
   End Property

   Public Property Reddito() As Long
      Get
         Dim dc As DataColumn = dt740_079.RedditoColumn

         Return MyBase.GetFieldlong(Me(dc), dt740_079.RedditoColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

         MyBase.SetField(Me(dt740_079.RedditoColumn), Value, dt740_079.RedditoColumn.ColumnName)
      End Set
   End Property

   ''' <summary>
   ''' Read-only overload of Reddito that reads the same cell, but forwards bolNegative to
   ''' GetFieldlong, whose handling decides the result.
   ''' </summary>
   Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long

         Get

      Dim dc As DataColumn = dt740_079.RedditoColumn

      Return MyBase.GetFieldlong(Me(dc), dt740_079.RedditoColumn.ColumnName, bolNegative)

   End Get
   End Property

   Public Property Provenienza() As Short
      Get
         Dim dc As DataColumn = dt740_079.ProvenienzaColumn

         Return MyBase.GetFieldShort(Me(dc), dt740_079.ProvenienzaColumn.ColumnName)

      End Get
      Set(ByVal Value As Short)

         MyBase.SetField(Me(dt740_079.ProvenienzaColumn), Value, dt740_079.ProvenienzaColumn.ColumnName)
      End Set
   End Property

   Public Property Sys_NumArc() As String
      Get
         Dim dc As DataColumn = dt740_079.Sys_NumArcColumn

         Return MyBase.GetFieldString(Me(dc), dt740_079.Sys_NumArcColumn.ColumnName)

      End Get
      Set(ByVal Value As String)

         MyBase.SetField(Me(dt740_079.Sys_NumArcColumn), Value, dt740_079.Sys_NumArcColumn.ColumnName)
      End Set
   End Property

   ''' <summary>
   ''' Setting this overwrites the auto-incremented value, and the unique key still rejects a
   ''' combination already used by another row.
   ''' </summary>
   Public Property Sys_Identity() As Integer
      Get
         Dim dc As DataColumn = dt740_079.Sys_IdentityColumn

         Return MyBase.GetFieldInt(Me(dc), dt740_079.Sys_IdentityColumn.ColumnName)

      End Get
      Set(ByVal Value As Integer)

         MyBase.SetField(Me(dt740_079.Sys_IdentityColumn), Value, dt740_079.Sys_IdentityColumn.ColumnName)
      End Set
   End Property

   ''' <summary>
   ''' Must be set before the row is added, because the column disallows nulls and has no default.
   ''' </summary>
   Public Property Sys_NumDic() As Integer
      Get
         Dim dc As DataColumn = dt740_079.Sys_NumDicColumn

         Return MyBase.GetFieldInt(Me(dc), dt740_079.Sys_NumDicColumn.ColumnName)

      End Get
      Set(ByVal Value As Integer)

         MyBase.SetField(Me(dt740_079.Sys_NumDicColumn), Value, dt740_079.Sys_NumDicColumn.ColumnName)
      End Set
   End Property

End Class

End Class

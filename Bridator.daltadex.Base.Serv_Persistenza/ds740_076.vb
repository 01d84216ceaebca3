''' <summary>
''' Typed ADO.NET DataSet holding one table, 740_076, with a nested typed DataTable and DataRow that
''' expose each column as a property. A new instance builds the schema in code through InitClass.
''' The serialization constructor instead rebuilds the schema from the embedded XmlSchema and merged
''' data, then calls InitVars to bind the cached table and column fields by name. Both paths, and
''' both Clone overrides, must leave those cached fields pointing at the current table's objects,
''' because every row accessor reads its column through them. Rows are keyed by a five-column unique
''' constraint that also serves as the primary key FindByKey searches.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_076
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the one table, set by InitClass or InitVars; InitVars leaves it
    ''' Nothing when a deserialized schema has no table named 740_076.
    ''' </summary>
    Private dt740_076 As _740_076DataTable
    Public Sub New()

        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataSet from serialized state. When the stored XmlSchema is present the table
    ''' comes from it; otherwise the schema is built in code as in the default constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then

            ' The schema is first read into a scratch DataSet so the table named 740_076 can be
            ' wrapped in the typed class before anything else is merged in.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("740_076") Is Nothing) Then
                ' The typed table is created with the name only; its columns arrive from the Merge
                ' below.
                Me.Tables.Add(New _740_076DataTable(ds.Tables("740_076")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the scratch set's columns and any other tables into
            ' this one, so InitVars has to come after this for the column fields to resolve to the
            ' merged columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Runs once the schema is in place, so the serialized rows load into the typed table.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field and then the table's column fields by name; call it after any step
    ''' that replaces Tables, such as deserialization or Clone.
    ''' </summary>
    Friend Sub InitVars()

      dt740_076 = CType(Tables("740_076"), _740_076DataTable)
      If Not (dt740_076 Is Nothing) Then
          dt740_076.InitVars()
      End If
    End Sub

    ''' <summary>
    ''' Builds the schema from scratch; the typed table's own InitClass creates every column and the
    ''' key constraint.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_076"
        ' With constraints enforced, the unique key and the non-null columns are checked as rows
        ' are added.
        Me.EnforceConstraints = True

        dt740_076 = New _740_076DataTable()
        Tables.Add(dt740_076)
    End Sub
    ' --- READ ONLY: Available via Navigation Properties
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer serialization, leaving the
        ' typed property as the way in.
        Return False
    End Function
    ' --- READ ONLY: Available via Navigation Properties
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      ' Likewise for Relations, which this DataSet never adds in code.
      Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Base or derived types do not match: GetType(_740_076DataTable) finds the typed table, while
    ''' GetType(DataTable) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

      Dim dbtable As DataTable
      For Each dbtable In Tables

      If dbtable.GetType Is objtype Then
        Return dbtable
      End If
      Next
      Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field, so it reflects the table only after InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_076 As _740_076DataTable
        Get
            Return (Me.dt740_076)
        End Get
    End Property
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone copies the schema into a new instance; InitVars then points the clone's
        ' field at its own table rather than at this instance's.
        Dim cln As ds740_076 = CType(MyBase.Clone, ds740_076)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table for 740_076: private fields cache each column, properties expose them, and row
    ''' creation goes through NewRowFromBuilder so every row is a _740_076Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_076DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_CR As DataColumn
        Private dcCR10CodFis As DataColumn
        Private dcCR10Rata As DataColumn
        Private dcCR10TotCre As DataColumn
        Private dcCR10QuotaAnn As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Used for new instances; builds the columns, then sets the same base-class settings as
        ''' the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_076")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Used while deserializing. It takes only the source table's name and adds no columns, so
        ''' InitVars must be called once the merged columns are in place.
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
        ''' Looks up each column by name; a name missing from the table leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_CR = MyBase.Columns("Calc_CR")
            dcCR10CodFis = MyBase.Columns("CR10CodFis")
            dcCR10Rata = MyBase.Columns("CR10Rata")
            dcCR10TotCre = MyBase.Columns("CR10TotCre")
            dcCR10QuotaAnn = MyBase.Columns("CR10QuotaAnn")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here sets ordinal positions. String columns get a MaxLength, so assigning a
        ''' longer value, such as seven characters to DatVar, is rejected by the column.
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
      ' The PK extended property marks this column and the two after it; Sys_NumArc and
      ' Sys_Identity join the key constraint below without the mark.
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

      dcCalc_CR = New DataColumn("Calc_CR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalc_CR)

      dcCR10CodFis = New DataColumn("CR10CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCR10CodFis.MaxLength = 16
      MyBase.Columns.Add(dcCR10CodFis)

      dcCR10Rata = New DataColumn("CR10Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR10Rata)

      dcCR10TotCre = New DataColumn("CR10TotCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR10TotCre)

      dcCR10QuotaAnn = New DataColumn("CR10QuotaAnn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCR10QuotaAnn)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      ' Numbers rows 1, 2, 3 and so on within this table, assigning each value when NewRow creates
      ' the row.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Sys_NumDic has no default, so a row added without setting it fails the non-null rule.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' VB array bounds are inclusive, so pk(4) holds five columns at indices 0 through 4.
      Dim pk(4) As DataColumn
      pk(0) = dcChiavePadreDic
      pk(1) = dcChiavePadreCustom
      pk(2) = dcChiaveCustom
      pk(3) = dcSys_NumArc
      pk(4) = dcSys_Identity
      ' The True argument makes this constraint the table's primary key, which FindByKey depends
      ' on. While constraints are enforced, adding a row whose five key values duplicate an
      ' existing row throws.
      Dim tableConstraint As New UniqueConstraint("Uqc740_076", pk, True)
      MyBase.Constraints.Add(tableConstraint)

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

        Public ReadOnly Property Calc_CRColumn() As DataColumn
            Get
                Return dcCalc_CR
            End Get
        End Property

        Public ReadOnly Property CR10CodFisColumn() As DataColumn
            Get
                Return dcCR10CodFis
            End Get
        End Property

        Public ReadOnly Property CR10RataColumn() As DataColumn
            Get
                Return dcCR10Rata
            End Get
        End Property

        Public ReadOnly Property CR10TotCreColumn() As DataColumn
            Get
                Return dcCR10TotCre
            End Get
        End Property

        Public ReadOnly Property CR10QuotaAnnColumn() As DataColumn
            Get
                Return dcCR10QuotaAnn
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
        ''' Counts every entry in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

       ''' <summary>
       ''' Zero-based; an index outside 0 to Count minus 1 throws from the Rows collection.
       ''' </summary>
       Public Default ReadOnly Property Item(ByVal index As Integer) As _740_076Row
            Get
                Return CType(Me.Rows(index), _740_076Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' InitVars rebinds the column fields to the clone's own columns by name.
            Dim cln As _740_076DataTable = CType(MyBase.Clone, _740_076DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row is created detached with its Sys_Identity already assigned; it joins the table
        ''' only through Add_740_076Row.
        ''' </summary>
        Public Function New_740_076Row() As _740_076Row
            Return CType(Me.NewRow, _740_076Row)
        End Function

        Public Sub Remove_740_076Row(ByVal row As _740_076Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_076Row(ByVal row As _740_076Row)
            ' Adding checks MaxLength, the non-null columns and the five-column key.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as untyped objects; callers cast each one to _740_076Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, so every row in this table is the typed
        ''' class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_076Row(builder)
        End Function

       ''' <summary>
       ''' Tells DataTable which row class this table holds.
       ''' </summary>
       Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_076Row)
        End Function

        ' *** TableKey
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32 ) As  _740_076Row
            ' Values must follow the key column order. Returns Nothing when no row matches, for
            ' example a Sys_Identity that was never issued.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_076Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes its column through the column objects cached on the
    ''' owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_076Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once in the constructor; a row's Table does not change, so this stays valid for the
        ''' row's life.
        ''' </summary>
        Private dt740_076 As _740_076DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Every accessor below reaches its column through this typed reference.
            dt740_076 = CType(Me.Table, _740_076DataTable)
     
       End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.FLAGColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.FLAGColumn, value)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.DatVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.DatVarColumn, value)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.OraVarColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.OraVarColumn, value)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.FlagEditColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.FlagEditColumn, value)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.ChiavePadreDicColumn, value)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.ChiavePadreCustomColumn, value)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.ChiaveCustomColumn, value)
            End Set
        End Property

    Public Property Calc_CR() As Int16
        Get
            Return MyBase.GetFieldShort(Me.dt740_076.Calc_CRColumn)
        End Get
        Set(ByVal Value As Int16)
           ' Checks the value's text against the allowed list by substring. 0 and 1 pass; 2 or -1
           ' show a message box, and Exit Property leaves the stored value unchanged.
           If Not ("0|1".Contains(value.ToString())) Then
              MsgBox( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CR della tabella 740_076",value.ToString)) 
              Exit Property
           End If
           MyBase.SetField(Me.dt740_076.Calc_CRColumn, value)
        End Set
    End Property

        Public Property CR10CodFis() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.CR10CodFisColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.CR10CodFisColumn, value)
            End Set
        End Property

    Public Property CR10Rata() As Int16
        Get
            Return MyBase.GetFieldShort(Me.dt740_076.CR10RataColumn)
        End Get
        Set(ByVal Value As Int16)
           ' Same substring test: 12 is found in the list and stored, while 17 is not, so the
           ' message box appears and nothing is written.
           If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16".Contains(value.ToString())) Then
              MsgBox( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CR10Rata della tabella 740_076",value.ToString)) 
              Exit Property
           End If
           MyBase.SetField(Me.dt740_076.CR10RataColumn, value)
        End Set
    End Property

    Public Property CR10TotCre() As Int64
        Get
            ' Passes False for the flag that the overload below lets the caller choose.
            Return MyBase.GetFieldlong(Me.dt740_076.CR10TotCreColumn, False )
        End Get
        Set(ByVal Value As Int64)
           MyBase.SetField(Me.dt740_076.CR10TotCreColumn, value)
        End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong, where the plain
    ''' getter always passes False.
    ''' </summary>
    Public ReadOnly Property CR10TotCre(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(Me.dt740_076.CR10TotCreColumn,  bolNegative )
        End Get
    End Property
    Public Property CR10QuotaAnn() As Int64
        Get
            Return MyBase.GetFieldlong(Me.dt740_076.CR10QuotaAnnColumn, False )
        End Get
        Set(ByVal Value As Int64)
           MyBase.SetField(Me.dt740_076.CR10QuotaAnnColumn, value)
        End Set
    End Property
    ''' <summary>
    ''' Same pairing as CR10TotCre: this overload forwards the caller's flag instead of False.
    ''' </summary>
    Public ReadOnly Property CR10QuotaAnn(bolNegative As Boolean) As Int64
        Get
            Return MyBase.GetFieldlong(Me.dt740_076.CR10QuotaAnnColumn,  bolNegative )
        End Get
    End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.dt740_076.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.dt740_076.Sys_NumArcColumn, value)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me.dt740_076.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As Int32)
                ' AutoIncrement already fills this on new rows; a value set here must still leave
                ' the five-column key unique.
                MyBase.SetField(Me.dt740_076.Sys_IdentityColumn, value)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me.dt740_076.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me.dt740_076.Sys_NumDicColumn, value)
            End Set
        End Property
    End Class

End Class

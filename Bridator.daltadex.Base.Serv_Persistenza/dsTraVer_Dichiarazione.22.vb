' Defines a strongly typed ADO.NET table and its row class for one record set of
' dsTraVer_Dichiarazione. InitClass builds a fixed schema of string, integer, short and decimal
' columns with length limits, an auto-numbered identity and a four-column primary key.
' New_F24_009Row goes through DataTable.NewRow, which the table routes to NewRowFromBuilder, so
' each row it produces is an _F24_009Row whose constructor caches its owning table. Row properties
' reach their cells through that cached table's column accessors. Filled rows are attached with
' Add_F24_009Row and found again through FindByKey, which relies on the key order set at the end
' of InitClass.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_009DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The order of the Columns.Add calls sets each column's ordinal. FLAG is ordinal 0, DatVar
        ''' is 1, OldOraVar is 2 and so on, so positional access such as ItemArray follows this
        ''' sequence. Reordering these blocks shifts every later ordinal.
        ''' </summary>
        Private Sub InitClass()
            ' On a String column, MaxLength makes ADO.NET reject longer values instead of
            ' truncating them. Assigning "AB" to FLAG, whose limit is 1, raises an
            ' ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOldOraVar = New DataColumn("OldOraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOldOraVar.MaxLength = 4
            Me.Columns.Add(dcOldOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an ExtendedProperties marker, and ADO.NET enforces nothing
            ' for it. The tagged columns are ChiavePadre, DataRif, NumVer, TribCre, TribDeb,
            ' NumOrdine, NCreCol, NDebCol, PerIns and Sys_Storico. That is not the same set as the
            ' primary key declared by the constraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcDataRif = New DataColumn("DataRif", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataRif.MaxLength = 6
            dcDataRif.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDataRif)
            dcNumVer = New DataColumn("NumVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumVer.MaxLength = 2
            dcNumVer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNumVer)
            dcTribCre = New DataColumn("TribCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribCre.MaxLength = 4
            dcTribCre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTribCre)
            dcTribDeb = New DataColumn("TribDeb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTribDeb.MaxLength = 4
            dcTribDeb.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTribDeb)
            dcNumOrdine = New DataColumn("NumOrdine", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumOrdine.MaxLength = 2
            dcNumOrdine.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNumOrdine)
            ' NCreCol gets no MaxLength because that limit only applies to string columns. The
            ' column holds Int32 values and can still take the "PK" marker.
            dcNCreCol = New DataColumn("NCreCol", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcNCreCol.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNCreCol)
            dcNDebCol = New DataColumn("NDebCol", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcNDebCol.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcNDebCol)
            ' CreDeb is stored as Decimal, so amounts keep exact decimal digits with no binary
            ' rounding. Its row property below also has a parameterised overload.
            dcCreDeb = New DataColumn("CreDeb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreDeb)
            dcTipoTrib = New DataColumn("TipoTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoTrib.MaxLength = 2
            Me.Columns.Add(dcTipoTrib)
            dcPerIns = New DataColumn("PerIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPerIns.MaxLength = 6
            dcPerIns.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPerIns)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 6
            Me.Columns.Add(dcOraVar)
            dcCreUtiUni = New DataColumn("CreUtiUni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreUtiUni)
            ' TipoVer is an Int16 column, so a value outside -32768..32767, such as 40000, cannot
            ' be stored and is rejected when assigned.
            dcTipoVer = New DataColumn("TipoVer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoVer)
            dcNumOrdCol = New DataColumn("NumOrdCol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumOrdCol.MaxLength = 2
            Me.Columns.Add(dcNumOrdCol)
            dcFiller01 = New DataColumn("Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 1
            Me.Columns.Add(dcFiller01)
            dcChiusa = New DataColumn("Chiusa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiusa.MaxLength = 1
            Me.Columns.Add(dcChiusa)
            dcAnnoConsCre = New DataColumn("AnnoConsCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnoConsCre.MaxLength = 4
            Me.Columns.Add(dcAnnoConsCre)
            dcCreUtiVer = New DataColumn("CreUtiVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreUtiVer)
            dcTrimConsCre = New DataColumn("TrimConsCre", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTrimConsCre)
            ' Sys_NumArc has no "PK" marker, yet it is the second column of the primary key built
            ' below. Because of that it must hold a value before a row is added.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Storico = New DataColumn("Sys_Storico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_Storico.MaxLength = 1
            dcSys_Storico.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcSys_Storico)
            ' Sys_Identity is filled in by ADO.NET as each row is created, so callers need not set
            ' it despite AllowDBNull being False. With seed 1 and step 1, the first row created in
            ' a fresh table gets 1 and the next gets 2, even if an earlier row is never added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull. It must be set on every new row before
            ' Add_F24_009Row, or Rows.Add throws a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The final True argument makes this constraint the table's primary key, in the order
            ' ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity. Key columns become non-nullable,
            ' and adding a row that repeats all four values raises a ConstraintException.
            ' FindByKey depends on exactly this column order.
            Constraints.Add(New UniqueConstraint("UqcF24_009", New DataColumn() {dcChiavePadre, dcSys_NumArc, dcSys_Storico, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the fields that InitClass assigns, so they are Nothing until
        ''' InitClass has run. Every row property indexes its cell through one of these accessors.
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

        Public ReadOnly Property OldOraVarColumn() As DataColumn
            Get
                Return dcOldOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property DataRifColumn() As DataColumn
            Get
                Return dcDataRif
            End Get
        End Property

        Public ReadOnly Property NumVerColumn() As DataColumn
            Get
                Return dcNumVer
            End Get
        End Property

        Public ReadOnly Property TribCreColumn() As DataColumn
            Get
                Return dcTribCre
            End Get
        End Property

        Public ReadOnly Property TribDebColumn() As DataColumn
            Get
                Return dcTribDeb
            End Get
        End Property

        Public ReadOnly Property NumOrdineColumn() As DataColumn
            Get
                Return dcNumOrdine
            End Get
        End Property

        ''' <summary>
        ''' NCreColColumn is the accessor the row's Int32 properties go through, just like the
        ''' string ones.
        ''' </summary>
        Public ReadOnly Property NCreColColumn() As DataColumn
            Get
                Return dcNCreCol
            End Get
        End Property

        Public ReadOnly Property NDebColColumn() As DataColumn
            Get
                Return dcNDebCol
            End Get
        End Property

        Public ReadOnly Property CreDebColumn() As DataColumn
            Get
                Return dcCreDeb
            End Get
        End Property

        Public ReadOnly Property TipoTribColumn() As DataColumn
            Get
                Return dcTipoTrib
            End Get
        End Property

        Public ReadOnly Property PerInsColumn() As DataColumn
            Get
                Return dcPerIns
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property CreUtiUniColumn() As DataColumn
            Get
                Return dcCreUtiUni
            End Get
        End Property

        Public ReadOnly Property TipoVerColumn() As DataColumn
            Get
                Return dcTipoVer
            End Get
        End Property

        Public ReadOnly Property NumOrdColColumn() As DataColumn
            Get
                Return dcNumOrdCol
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return dcChiusa
            End Get
        End Property

        Public ReadOnly Property AnnoConsCreColumn() As DataColumn
            Get
                Return dcAnnoConsCre
            End Get
        End Property

        Public ReadOnly Property CreUtiVerColumn() As DataColumn
            Get
                Return dcCreUtiVer
            End Get
        End Property

        Public ReadOnly Property TrimConsCreColumn() As DataColumn
            Get
                Return dcTrimConsCre
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_StoricoColumn() As DataColumn
            Get
                Return dcSys_Storico
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn exposes the auto-numbered column, whose values are generated per
        ''' table instance and are not read from any outside source here.
        ''' </summary>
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
        ''' Count mirrors Rows.Count, which still includes rows marked Deleted until AcceptChanges
        ''' runs. It is not a count of live rows only.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is positional over Rows, and an index outside 0..Count-1 throws an
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every row of
        ''' this table an _F24_009Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _F24_009Row
            Get
                Return CType(Rows(index), _F24_009Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints but no rows, and creates the copy as the
        ''' same runtime type, which is why the cast succeeds. InitVars is then run on the copy so
        ''' it is ready for use before being returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _F24_009DataTable = CType(MyBase.Clone(), _F24_009DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow returns a detached row with its Sys_Identity already generated. The row is not
        ''' part of the table until Add_F24_009Row is called with it.
        ''' </summary>
        Public Function New_F24_009Row() As _F24_009Row
            Return CType(NewRow(), _F24_009Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row outright. Unlike Delete, it leaves no Deleted state behind,
        ''' so change tracking keeps no record that the row existed.
        ''' </summary>
        Public Sub Remove_F24_009Row(ByVal row As _F24_009Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add enforces the schema. It fails if the row belongs to another table, if
        ''' Sys_NumDic or a key column is null, or if the four key values duplicate an existing row.
        ''' </summary>
        Public Sub Add_F24_009Row(ByVal row As _F24_009Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields DataRow objects from Rows. A For Each with an _F24_009Row loop
        ''' variable works because every row here is created through NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it materialises a row, through NewRow, loading or merging.
        ''' That makes _F24_009Row the concrete type of every row in this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _F24_009Row(builder)
        End Function

        ''' <summary>
        ''' Reporting the row type lets arrays of rows built by the table be typed as _F24_009Row
        ''' rather than plain DataRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_F24_009Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values in primary key order, so the arguments must follow the
        ''' order of the constraint in InitClass. For example, ("A001", "001", "N", 5) returns the
        ''' row with those four values, or Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Storico As System.String, ByVal Sys_Identity As System.Int32) As _F24_009Row
            Return CType(Rows.Find(New Object() {ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity}), _F24_009Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _F24_009Row
        Inherits DataRowBase

        ''' <summary>
        ''' The DataRowBuilder comes from the owning table's NewRowFromBuilder, so Me.Table is
        ''' already a _F24_009DataTable here. Caching it in dtF24_009 lets every property reach its
        ''' column without casting again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtF24_009 = CType(Me.Table, _F24_009DataTable)
        End Sub

        ''' <summary>
        ''' Each property follows the same pattern. The getter passes the current cell value and the
        ''' column name to the base-class reader for its type. The setter passes the current cell,
        ''' the new value and the column name to SetField. A setter on a string column is still
        ''' bound by that column's MaxLength.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.FLAGColumn), dtF24_009.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.FLAGColumn), value, dtF24_009.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.DatVarColumn), dtF24_009.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.DatVarColumn), value, dtF24_009.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OldOraVar() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.OldOraVarColumn), dtF24_009.OldOraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.OldOraVarColumn), value, dtF24_009.OldOraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.FlagEditColumn), dtF24_009.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.FlagEditColumn), value, dtF24_009.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.ChiavePadreColumn), dtF24_009.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.ChiavePadreColumn), value, dtF24_009.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property DataRif() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.DataRifColumn), dtF24_009.DataRifColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.DataRifColumn), value, dtF24_009.DataRifColumn.ColumnName)
            End Set
        End Property

        Public Property NumVer() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.NumVerColumn), dtF24_009.NumVerColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.NumVerColumn), value, dtF24_009.NumVerColumn.ColumnName)
            End Set
        End Property

        Public Property TribCre() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.TribCreColumn), dtF24_009.TribCreColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.TribCreColumn), value, dtF24_009.TribCreColumn.ColumnName)
            End Set
        End Property

        Public Property TribDeb() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.TribDebColumn), dtF24_009.TribDebColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.TribDebColumn), value, dtF24_009.TribDebColumn.ColumnName)
            End Set
        End Property

        Public Property NumOrdine() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.NumOrdineColumn), dtF24_009.NumOrdineColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.NumOrdineColumn), value, dtF24_009.NumOrdineColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The integer properties use GetFieldInt, or GetFieldShort for TipoVer, matching the
        ''' storage type chosen in InitClass.
        ''' </summary>
        Public Property NCreCol() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dtF24_009.NCreColColumn), dtF24_009.NCreColColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Of System.Int32)(Me(dtF24_009.NCreColColumn), value, dtF24_009.NCreColColumn.ColumnName)
            End Set
        End Property

        Public Property NDebCol() As System.Int32
            Get
                Return Me.GetFieldInt(Me(dtF24_009.NDebColColumn), dtF24_009.NDebColColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                Me.SetField(Of System.Int32)(Me(dtF24_009.NDebColColumn), value, dtF24_009.NDebColColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless CreDeb always passes False as the last argument to GetFieldDec.
        ''' Reading CreDeb is therefore the same as reading CreDeb(False).
        ''' </summary>
        Public Property CreDeb() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_009.CreDebColumn), dtF24_009.CreDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                Me.SetField(Of System.Decimal)(Me(dtF24_009.CreDebColumn), value, dtF24_009.CreDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes the caller's bolNegative flag to GetFieldDec unchanged.
        ''' It offers no setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CreDeb(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_009.CreDebColumn), dtF24_009.CreDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TipoTrib() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.TipoTribColumn), dtF24_009.TipoTribColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.TipoTribColumn), value, dtF24_009.TipoTribColumn.ColumnName)
            End Set
        End Property

        Public Property PerIns() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.PerInsColumn), dtF24_009.PerInsColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.PerInsColumn), value, dtF24_009.PerInsColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.OraVarColumn), dtF24_009.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.OraVarColumn), value, dtF24_009.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CreUtiUni follows the same pair of forms as CreDeb: the parameterless property reads
        ''' with False and also allows writes.
        ''' </summary>
        Public Property CreUtiUni() As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_009.CreUtiUniColumn), dtF24_009.CreUtiUniColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                Me.SetField(Of System.Decimal)(Me(dtF24_009.CreUtiUniColumn), value, dtF24_009.CreUtiUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Here the caller chooses the flag passed to GetFieldDec for CreUtiUni, matching the
        ''' CreDeb overload.
        ''' </summary>
        Public ReadOnly Property CreUtiUni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_009.CreUtiUniColumn), dtF24_009.CreUtiUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TipoVer is read through GetFieldShort to match its Int16 column. Values set here must
        ''' stay within Int16 range.
        ''' </summary>
        Public Property TipoVer() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dtF24_009.TipoVerColumn), dtF24_009.TipoVerColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Of System.Int16)(Me(dtF24_009.TipoVerColumn), value, dtF24_009.TipoVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumOrdCol is a string column limited to 2 characters, so a three-character value is
        ''' rejected on set.
        ''' </summary>
        Public Property NumOrdCol() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.NumOrdColColumn), dtF24_009.NumOrdColColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.NumOrdColColumn), value, dtF24_009.NumOrdColColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler01 is handled like every other string cell, with its one-character limit enforced
        ''' by the column.
        ''' </summary>
        Public Property Filler01() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.Filler01Column), dtF24_009.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.Filler01Column), value, dtF24_009.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Chiusa is a one-character string column, so a longer value is rejected on assignment, as
        ''' with FLAG and FlagEdit.
        ''' </summary>
        Public Property Chiusa() As System.String
            Get
                Return Me.GetFieldString(Me(dtF24_009.ChiusaColumn), dtF24_009.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Of System.String)(Me(dtF24_009.ChiusaColumn), value, dtF24_009.ChiusaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

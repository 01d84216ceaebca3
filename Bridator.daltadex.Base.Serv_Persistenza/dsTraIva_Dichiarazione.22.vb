Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _IVA_088Row
        Inherits DataRowBase

#Region " Properties "
        ''' <summary>
        ''' Every property in this region has the same shape: read the cell as Object, pass it to a
        ''' base-class helper, then store the local back into the cell (getters only if it changed).
        ''' A new field should copy this shape and needs a matching column accessor on the table.
        ''' </summary>
        Public Property ChkLstB_ImponVLNo() As String
            Get
                ' The column object comes from the dtIVA_088 accessor on every call instead of
                ' from a field of the row. That one object then serves both as the cell index and,
                ' through its ColumnName, as the name passed to the helper.
                Dim column As DataColumn = dtIVA_088.ChkLstB_ImponVLNoColumn
                ' Indexing by the DataColumn object rather than by name skips a name lookup. On a
                ' row already marked deleted this read throws, because ADO.NET gives a deleted row
                ' no current version.
                Dim o As Object = Me(column)
                ' o holds the raw cell, which may be DBNull. The property returns whatever
                ' GetFieldString makes of it.
                ChkLstB_ImponVLNo = Me.GetFieldString(o, column.ColumnName)
                ' Reading ends with an assignment to the cell only when o no longer matches it.
                ' A plain read therefore skips the DataRow setter and raises no ColumnChanging or
                ' ColumnChanged events. Only a changed value is assigned as a write would be, and
                ' only then can a read-only column on an attached row make this line throw.
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                ' The setter must look up the same accessor as the getter above it. If a copied
                ' pair names different columns, the property reads one cell and writes another,
                ' and nothing in this class would notice the mismatch.
                Dim column As DataColumn = dtIVA_088.ChkLstB_ImponVLNoColumn
                ' The setter reads the current cell first, so SetField gets the old content along
                ' with the new value.
                Dim o As Object = Me(column)
                ' The next line stores o, not value. The cell ends up holding whatever o contains
                ' after this call.
                Me.SetField(o, value, column.ColumnName)
                ' This is the only line that changes the row. If SetField throws, it is never
                ' reached and the cell keeps its previous content. Any MaxLength on the column is
                ' enforced by ADO.NET here, and an over-long string throws.
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Yes and No are kept in separate columns. Setting one leaves the other untouched, so
        ''' nothing in this class stops both from being filled or both from being empty.
        ''' </summary>
        Public Property ChkLstB_VistoConfYes() As String
            Get
                ' Each getter reads the cell twice: once into o before the helper runs, and once
                ' in the comparison after it. The check therefore sees the cell as it stands after
                ' GetFieldString has returned.
                Dim column As DataColumn = dtIVA_088.ChkLstB_VistoConfYesColumn
                ' Trace with an empty cell: o starts as DBNull. If the helper leaves o as DBNull,
                ' Object.Equals(DBNull, DBNull) is True and nothing is written. If the helper
                ' replaces o with a string, even an empty one, the comparison is False and the
                ' cell takes that string during a read.
                Dim o As Object = Me(column)
                ' Assigning to the property's own name sets the implicit return value of the Get.
                ' No Return statement follows, so this is the value the caller receives. Renaming
                ' the property means renaming this assignment target as well.
                ChkLstB_VistoConfYes = Me.GetFieldString(o, column.ColumnName)
                ' Object.Equals compares strings and boxed values by value, so a cell holding ABC
                ' and an o holding a separate ABC string count as equal. Skipping the write also
                ' leaves RowState as it was, so a row that was only read is not returned by
                ' GetChanges or sent by a DataAdapter update.
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                ' Unlike the getter, the setter has no change check of its own. A value equal to
                ' the stored one still goes through the DataRow setter below.
                Dim column As DataColumn = dtIVA_088.ChkLstB_VistoConfYesColumn
                ' o is taken from the cell before SetField runs, so on an empty cell SetField
                ' starts from DBNull, not from Nothing or an empty string.
                Dim o As Object = Me(column)
                ' For the store below to pick up new content, SetField has to place it in o, which
                ' VB allows only through a ByRef parameter. value is declared String, so a caller
                ' can pass Nothing here, and what the cell then holds depends only on what
                ' SetField leaves in o.
                Me.SetField(o, value, column.ColumnName)
                ' Because this write is unconditional, ColumnChanging and ColumnChanged fire on
                ' every set. An attached Unchanged row also becomes Modified even when the stored
                ' value is the same. If o is DBNull and the column disallows nulls, ADO.NET throws
                ' NoNullAllowedException, either here or at EndEdit when an edit was opened with
                ' BeginEdit.
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Same accessor shape as the Yes property above. The two bodies differ only in the column
        ''' accessor they name, which is the place a copying mistake would show.
        ''' </summary>
        Public Property ChkLstB_VistoConfNo() As String
            Get
                Dim column As DataColumn = dtIVA_088.ChkLstB_VistoConfNoColumn
                Dim o As Object = Me(column)
                ChkLstB_VistoConfNo = Me.GetFieldString(o, column.ColumnName)
                ' ADO.NET supports concurrent reads of a DataSet but not concurrent writes.
                ' Because this line can write during a read, reading the same row from several
                ' threads needs the same locking as writing it.
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.ChkLstB_VistoConfNoColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Stored as String like every field here, not as Date. Comparing two such values compares
        ''' text, not points in time.
        ''' </summary>
        Public Property DatChkList() As String
            Get
                Dim column As DataColumn = dtIVA_088.DatChkListColumn
                Dim o As Object = Me(column)
                ' Nothing is converted to Date here. The caller receives exactly the string
                ' GetFieldString produces from the cell, whatever its format.
                DatChkList = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.DatChkListColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' SitPart uses the standard shape with no extra rule. Any text SetField leaves in o,
        ''' including an empty string, is stored as the field's value.
        ''' </summary>
        Public Property SitPart() As String
            Get
                Dim column As DataColumn = dtIVA_088.SitPartColumn
                Dim o As Object = Me(column)
                SitPart = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.SitPartColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' This column and NoTrasfDaF24 are independent. Nothing here keeps the two consistent with
        ''' each other.
        ''' </summary>
        Public Property TrasfDaF24Avvenuto() As String
            Get
                Dim column As DataColumn = dtIVA_088.TrasfDaF24AvvenutoColumn
                Dim o As Object = Me(column)
                TrasfDaF24Avvenuto = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.TrasfDaF24AvvenutoColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' If this flag and TrasfDaF24Avvenuto must exclude each other, the caller needs two
        ''' assignments, for example setting this property and clearing the other, because each
        ''' setter stores only its own cell.
        ''' </summary>
        Public Property NoTrasfDaF24() As String
            Get
                Dim column As DataColumn = dtIVA_088.NoTrasfDaF24Column
                Dim o As Object = Me(column)
                NoTrasfDaF24 = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.NoTrasfDaF24Column
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Each of the Stp properties maps to its own column. Setting one never changes another in
        ''' this class.
        ''' </summary>
        Public Property StpA() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpAColumn
                Dim o As Object = Me(column)
                StpA = Me.GetFieldString(o, column.ColumnName)
                ' A read that changes nothing writes nothing. Looping over all the Stp fields to
                ' display a row therefore leaves its RowState untouched, unless the helper alters
                ' one of the cells.
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpAColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpA_S3A has its own accessor, StpA_S3AColumn. Renaming that column on the table means
        ''' updating both lookups in this property, and none of those in StpA.
        ''' </summary>
        Public Property StpA_S3A() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpA_S3AColumn
                Dim o As Object = Me(column)
                StpA_S3A = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpA_S3AColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpC() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpCColumn
                Dim o As Object = Me(column)
                StpC = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpCColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpD() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpDColumn
                Dim o As Object = Me(column)
                StpD = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpDColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpE() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpEColumn
                Dim o As Object = Me(column)
                StpE = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpEColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpF and its suffixed variants below share no code beyond the base helpers. A format
        ''' rule added to one of these properties has to be added to each of the others separately.
        ''' </summary>
        Public Property StpF() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpFColumn
                Dim o As Object = Me(column)
                StpF = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpFColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpF_S1 names its accessor twice, once in the getter and once in the setter. Both
        ''' lookups must stay on StpF_S1Column.
        ''' </summary>
        Public Property StpF_S1() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpF_S1Column
                Dim o As Object = Me(column)
                StpF_S1 = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpF_S1Column
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpF_S2() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpF_S2Column
                Dim o As Object = Me(column)
                StpF_S2 = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpF_S2Column
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpF_S6's column is reached only through StpF_S6Column. No index arithmetic links it to
        ''' S1 or S2, so the gap in the suffix numbers has no effect on these accessors.
        ''' </summary>
        Public Property StpF_S6() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpF_S6Column
                Dim o As Object = Me(column)
                StpF_S6 = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpF_S6Column
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpH() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpHColumn
                Dim o As Object = Me(column)
                StpH = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpHColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpJ() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpJColumn
                Dim o As Object = Me(column)
                StpJ = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpJColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpK() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpKColumn
                Dim o As Object = Me(column)
                StpK = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpKColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpL() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpLColumn
                Dim o As Object = Me(column)
                StpL = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpLColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpO() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpOColumn
                Dim o As Object = Me(column)
                StpO = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpOColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpS() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpSColumn
                Dim o As Object = Me(column)
                StpS = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpSColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpV() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpVColumn
                Dim o As Object = Me(column)
                StpV = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpVColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpW() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpWColumn
                Dim o As Object = Me(column)
                StpW = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpWColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpComp uses the same String body as the single-letter Stp fields despite its longer
        ''' suffix. Its value is not computed from theirs anywhere in these accessors.
        ''' </summary>
        Public Property StpComp() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpCompColumn
                Dim o As Object = Me(column)
                StpComp = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpCompColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property StpT() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpTColumn
                Dim o As Object = Me(column)
                StpT = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpTColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' StpP is the last Stp field declared here. Like the rest, it has no default of its own in
        ''' this class: an empty cell yields whatever GetFieldString returns for DBNull.
        ''' </summary>
        Public Property StpP() As String
            Get
                Dim column As DataColumn = dtIVA_088.StpPColumn
                Dim o As Object = Me(column)
                ' As in every getter, the value returned is computed before the write-back check.
                ' A write-back that throws therefore ends the read before the caller receives that
                ' value.
                StpP = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.StpPColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Date and time sit in separate properties, each set on its own. Nothing here keeps the
        ''' pair in step, so a caller that updates one must update the other itself.
        ''' </summary>
        Public Property DatVarForn() As String
            Get
                Dim column As DataColumn = dtIVA_088.DatVarFornColumn
                Dim o As Object = Me(column)
                DatVarForn = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.DatVarFornColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' The time is stored as text, so a sort on this column places 9.05 after 10.00, because
        ''' the first characters compared are 9 and 1.
        ''' </summary>
        Public Property OraVarForn() As String
            Get
                Dim column As DataColumn = dtIVA_088.OraVarFornColumn
                Dim o As Object = Me(column)
                OraVarForn = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.OraVarFornColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Like DatVarForn and OraVarForn, the control date, time and operator code are three
        ''' independent columns.
        ''' </summary>
        Public Property DatCtrl() As String
            Get
                ' The control date is read like any other text field. An empty cell and a cell
                ' holding an empty string are told apart only if GetFieldString itself tells them
                ' apart.
                Dim column As DataColumn = dtIVA_088.DatCtrlColumn
                Dim o As Object = Me(column)
                DatCtrl = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.DatCtrlColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' OraCtrl is read and written on its own. If other code updates DatCtrl and OraCtrl in two
        ''' steps, a reader between those steps sees the new date paired with the old time.
        ''' </summary>
        Public Property OraCtrl() As String
            Get
                Dim column As DataColumn = dtIVA_088.OraCtrlColumn
                Dim o As Object = Me(column)
                OraCtrl = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.OraCtrlColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Operator code kept as free text. No length or format rule is applied in this class
        ''' beyond what the column itself defines.
        ''' </summary>
        Public Property SiglaOpCtrl() As String
            Get
                Dim column As DataColumn = dtIVA_088.SiglaOpCtrlColumn
                Dim o As Object = Me(column)
                SiglaOpCtrl = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.SiglaOpCtrlColumn
                Dim o As Object = Me(column)
                ' The operator code reaches SetField exactly as the caller passed it. This
                ' property trims, pads or changes the case of nothing.
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Same date, time and operator trio pattern as the control fields above, with the same
        ''' lack of linkage between the three values.
        ''' </summary>
        Public Property Data_Sta() As String
            Get
                Dim column As DataColumn = dtIVA_088.Data_StaColumn
                Dim o As Object = Me(column)
                Data_Sta = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.Data_StaColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' A caller stamping Data_Sta, Ora_Sta and SiglaOp_Sta makes three separate assignments.
        ''' Each raises its own column events and each can fail on its own, and the earlier stores
        ''' stay written when a later one throws.
        ''' </summary>
        Public Property Ora_Sta() As String
            Get
                Dim column As DataColumn = dtIVA_088.Ora_StaColumn
                Dim o As Object = Me(column)
                Ora_Sta = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.Ora_StaColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        Public Property SiglaOp_Sta() As String
            Get
                Dim column As DataColumn = dtIVA_088.SiglaOp_StaColumn
                Dim o As Object = Me(column)
                SiglaOp_Sta = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.SiglaOp_StaColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                Me(column) = o
            End Set
        End Property

        ''' <summary>
        ''' Has an operator-code field only. No date or time property accompanies it in this row.
        ''' </summary>
        Public Property SiglaOp_Sca() As String
            Get
                Dim column As DataColumn = dtIVA_088.SiglaOp_ScaColumn
                Dim o As Object = Me(column)
                ' A getter bound to a grid or report runs on each refresh. This field then changes
                ' the row only on those reads where the helper has altered o.
                SiglaOp_Sca = Me.GetFieldString(o, column.ColumnName)
                If Not Object.Equals(Me(column), o) Then Me(column) = o
            End Get
            Set(ByVal value As String)
                Dim column As DataColumn = dtIVA_088.SiglaOp_ScaColumn
                Dim o As Object = Me(column)
                Me.SetField(o, value, column.ColumnName)
                ' This store must stay after SetField, as in every setter here. Swapping the two
                ' lines would write the old content first and then discard whatever SetField
                ' placed in o.
                Me(column) = o
            End Set
        End Property
#End Region

    End Class

End Class

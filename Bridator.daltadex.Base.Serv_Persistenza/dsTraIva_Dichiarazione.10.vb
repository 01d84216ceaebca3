' Gives the _IVA_011 table of the dsTraIva_Dichiarazione dataset typed access to its columns and
' rows, and gives each row typed properties over its cells. The table's column properties just
' return cached DataColumn fields. Its row methods wrap the standard DataTable row collection, and
' NewRowFromBuilder makes every row an _IVA_011Row. Each new row stores its owning table in
' dtIVA_011, and every row property reaches its column through that field. Getters pass the
' current cell value and the column name to base-class helpers (GetFieldString, GetFieldShort,
' GetFieldlong), and setters send the new value through SetField.
Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _IVA_011DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns the matching dc field as it is now and does no lookup by
        ''' name. If the field has not been assigned for this table instance, the property returns
        ''' Nothing. Callers then fail when they use the result.
        ''' </summary>
        Public ReadOnly Property Ac2_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_Altre
            End Get
        End Property
        Public ReadOnly Property Ac2_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_Ricavi
            End Get
        End Property
        Public ReadOnly Property Ac2_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_IncRim
            End Get
        End Property
        Public ReadOnly Property Ac2_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_Prov
            End Get
        End Property
        Public ReadOnly Property Ac2_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_Comuni
            End Get
        End Property
        ''' <summary>
        ''' The Ac3 group repeats the Ac2 suffixes (Altre, Ricavi, IncRim, Prov, Comuni) and adds
        ''' GG, Beni, ImmA10, ImmAb and Imm. Each property still maps to exactly one field of the
        ''' same name with a dc prefix.
        ''' </summary>
        Public ReadOnly Property Ac3_GGColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_GG
            End Get
        End Property
        Public ReadOnly Property Ac3_BeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Beni
            End Get
        End Property
        Public ReadOnly Property Ac3_ImmA10Column() As System.Data.DataColumn
            Get
                Return Me.dcAc3_ImmA10
            End Get
        End Property
        Public ReadOnly Property Ac3_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_ImmAb
            End Get
        End Property
        Public ReadOnly Property Ac3_ImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Imm
            End Get
        End Property
        Public ReadOnly Property Ac3_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Altre
            End Get
        End Property
        Public ReadOnly Property Ac3_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Ricavi
            End Get
        End Property
        Public ReadOnly Property Ac3_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_IncRim
            End Get
        End Property
        Public ReadOnly Property Ac3_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Prov
            End Get
        End Property
        Public ReadOnly Property Ac3_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Comuni
            End Get
        End Property
        ''' <summary>
        ''' The Med group uses the same suffix set as the Ac3 group, except GG. When adding a column
        ''' to one group, the matching property, field and row accessor are written by hand in the
        ''' same one-to-one pattern.
        ''' </summary>
        Public ReadOnly Property Med_BeniColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Beni
            End Get
        End Property
        Public ReadOnly Property Med_ImmA10Column() As System.Data.DataColumn
            Get
                Return Me.dcMed_ImmA10
            End Get
        End Property
        Public ReadOnly Property Med_ImmAbColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_ImmAb
            End Get
        End Property
        Public ReadOnly Property Med_ImmColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Imm
            End Get
        End Property
        Public ReadOnly Property Med_AltreColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Altre
            End Get
        End Property
        Public ReadOnly Property Med_RicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Ricavi
            End Get
        End Property
        Public ReadOnly Property Med_IncRimColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_IncRim
            End Get
        End Property
        Public ReadOnly Property Med_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Prov
            End Get
        End Property
        Public ReadOnly Property Med_ComuniColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Comuni
            End Get
        End Property
        ''' <summary>
        ''' These S-series properties follow the same mapping. The suffix (c1, c2, c3) is part of
        ''' the field name, so S7_c2 and S7_c3 are two separate columns and not one column seen
        ''' twice.
        ''' </summary>
        Public ReadOnly Property S1_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS1_c1
            End Get
        End Property
        Public ReadOnly Property S2_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS2_c1
            End Get
        End Property
        Public ReadOnly Property S3_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS3_c1
            End Get
        End Property
        Public ReadOnly Property S4_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS4_c1
            End Get
        End Property
        Public ReadOnly Property S5_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS5_c1
            End Get
        End Property
        Public ReadOnly Property S6_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS6_c1
            End Get
        End Property
        Public ReadOnly Property S7_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS7_c2
            End Get
        End Property
        Public ReadOnly Property S7_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS7_c3
            End Get
        End Property
        ''' <summary>
        ''' The IPerPrec and IIPerPrec variants here and in the NoAdeg and VolAff groups are
        ''' separate columns. Each returns its own field, and nothing links their values in this
        ''' code.
        ''' </summary>
        Public ReadOnly Property RicPresIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicPresIPerPrec
            End Get
        End Property
        Public ReadOnly Property RicPresIIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicPresIIPerPrec
            End Get
        End Property
        Public ReadOnly Property NoAdegColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoAdeg
            End Get
        End Property
        Public ReadOnly Property NoAdegIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoAdegIPerPrec
            End Get
        End Property
        Public ReadOnly Property NoAdegIIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoAdegIIPerPrec
            End Get
        End Property
        Public ReadOnly Property VolAffPerCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcVolAffPerCorr
            End Get
        End Property
        Public ReadOnly Property VolAffIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcVolAffIPerPrec
            End Get
        End Property
        Public ReadOnly Property VolAffIIPerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcVolAffIIPerPrec
            End Get
        End Property
        Public ReadOnly Property RipSezVerColumn() As System.Data.DataColumn
            Get
                Return Me.dcRipSezVer
            End Get
        End Property
        ''' <summary>
        ''' Flag_VolAffPerCorr is a column separate from VolAffPerCorr. Reading one never touches
        ''' the other.
        ''' </summary>
        Public ReadOnly Property Flag_VolAffPerCorrColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlag_VolAffPerCorr
            End Get
        End Property
        Public ReadOnly Property F24_StudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF24_Studi
            End Get
        End Property
        Public ReadOnly Property F25_Studi_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF25_Studi_c1
            End Get
        End Property
        Public ReadOnly Property F25_Studi_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF25_Studi_c2
            End Get
        End Property
        Public ReadOnly Property F25_Studi_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcF25_Studi_c3
            End Get
        End Property
        Public ReadOnly Property F26_StudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF26_Studi
            End Get
        End Property
        Public ReadOnly Property F27_StudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF27_Studi
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is the name of the third value that FindByKey passes to Rows.Find. For that
        ''' lookup to succeed, the table's primary key must end with the column that holds this
        ''' value.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Like the other accessors, this returns the cached field. Nothing here marks the column
        ''' as auto-increment or read-only; that comes only from how the column itself is
        ''' configured.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property S2A_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS2A_c1
            End Get
        End Property
        ''' <summary>
        ''' The Art8bis columns exist once for each group (Ac1, Ac2, Ac3, Med). Each accessor
        ''' returns its own field, so changing one group does not affect the others.
        ''' </summary>
        Public ReadOnly Property Ac1_Art8bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc1_Art8bis
            End Get
        End Property
        Public ReadOnly Property Ac2_Art8bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc2_Art8bis
            End Get
        End Property
        Public ReadOnly Property Ac3_Art8bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcAc3_Art8bis
            End Get
        End Property
        Public ReadOnly Property Med_Art8bisColumn() As System.Data.DataColumn
            Get
                Return Me.dcMed_Art8bis
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count each time, so it reflects the collection as it is now. Rows marked
        ''' Deleted stay in Rows until AcceptChanges and are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. The cast holds because
        ''' NewRowFromBuilder creates every row as an _IVA_011Row. An index outside 0 to Count - 1
        ''' throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_011Row
            Get
                Return CType(Me.Rows(index), _IVA_011Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema but no rows. The result is cast back to this table
        ''' type.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _IVA_011DataTable = CType(MyBase.Clone(), _IVA_011DataTable)
            ' InitVars runs on the clone so its own column fields are set up for its own columns.
            ' Without this call, the clone's column properties would return whatever its fields
            ' held before.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is typed and already knows its
        ''' table. It stays detached, and Count does not include it until Add_IVA_011Row is called.
        ''' </summary>
        Public Function New_IVA_011Row() As _IVA_011Row
            Return CType(Me.NewRow(), _IVA_011Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending delete remains for a later update. If the row does not belong to this
        ''' table, the collection throws.
        ''' </summary>
        Public Sub Remove_IVA_011Row(ByVal row As _IVA_011Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must be detached and created by this table, for example with New_IVA_011Row. The
        ''' table's constraints are checked on add, so a duplicate primary key throws and the row is
        ''' not added.
        ''' </summary>
        Public Sub Add_IVA_011Row(ByVal row As _IVA_011Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the live Rows collection and returns untyped DataRow objects. A For Each loop
        ''' must cast each item to _IVA_011Row. Adding or removing rows during the loop makes the
        ''' enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this override every time it builds a row, whether through NewRow,
        ''' loading or cloning. This is what makes the casts in Item, New_IVA_011Row and FindByKey
        ''' valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_011Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which type to use when it creates typed row arrays. It must stay in step
        ''' with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_011Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the array by position against the primary key columns. For example,
        ''' FindByKey("P", "C", "1") returns the row whose first, second and third key columns hold
        ''' "P", "C" and "1", or Nothing if there is no match. Find throws if the table has no
        ''' primary key or if the key does not have exactly three columns.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_011Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_011Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' DataTable calls this only through NewRowFromBuilder. MyBase.New must run first, because
        ''' Me.Table is set only after the base constructor attaches the builder's table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table with its typed column properties, so every property below
            ' reaches its column through dtIVA_011. If Me.Table were not an _IVA_011DataTable,
            ' this cast would throw and the row would never be created.
            Me.dtIVA_011 = CType(Me.Table, _IVA_011DataTable)
        End Sub

        ''' <summary>
        ''' This is the pattern every row property follows. The getter gives the current cell value,
        ''' taken by DataColumn, to a base helper along with the column name. The setter gives the
        ''' cell value, the new value and the column name to SetField. Whatever conversion or null
        ''' handling happens is decided by those helpers, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.FLAGColumn), Me.dtIVA_011.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.FLAGColumn), Value, Me.dtIVA_011.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are typed as String, so any date or time format is whatever the stored
        ''' text holds. This property does no parsing.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.DatVarColumn), Me.dtIVA_011.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.DatVarColumn), Value, Me.dtIVA_011.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.OraVarColumn), Me.dtIVA_011.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.OraVarColumn), Value, Me.dtIVA_011.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.FlagEditColumn), Me.dtIVA_011.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.FlagEditColumn), Value, Me.dtIVA_011.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are the names of the first two values FindByKey passes.
        ''' Changing either on a row changes the key it is found by once the edit is in place.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.ChiavePadreColumn), Me.dtIVA_011.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.ChiavePadreColumn), Value, Me.dtIVA_011.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.ChiaveCustomColumn), Me.dtIVA_011.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.ChiaveCustomColumn), Value, Me.dtIVA_011.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                ' Leaving out Me. changes nothing here, because no local variable or parameter is
                ' named dtIVA_011. The lowercase value on the setter line is the same Value
                ' parameter, since Visual Basic ignores case in identifiers.
                Return Me.GetFieldString(Me(dtIVA_011.ForzaDatiColumn), dtIVA_011.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dtIVA_011.ForzaDatiColumn), value, dtIVA_011.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldShort. The setter takes a Short, so callers must supply a value
        ''' from -32768 to 32767 before it reaches SetField.
        ''' </summary>
        Public Property CalcA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_011.CalcAColumn), Me.dtIVA_011.CalcAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_011.CalcAColumn), Value, Me.dtIVA_011.CalcAColumn.ColumnName)
            End Set
        End Property

        Public Property A1ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A1ParIvaColumn), Me.dtIVA_011.A1ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A1ParIvaColumn), Value, Me.dtIVA_011.A1ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property DataFus() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.DataFusColumn), Me.dtIVA_011.DataFusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.DataFusColumn), Value, Me.dtIVA_011.DataFusColumn.ColumnName)
            End Set
        End Property

        Public Property A1Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A1BarColumn), Me.dtIVA_011.A1BarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A1BarColumn), Value, Me.dtIVA_011.A1BarColumn.ColumnName)
            End Set
        End Property

        Public Property A1Bar2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A1Bar2Column), Me.dtIVA_011.A1Bar2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A1Bar2Column), Value, Me.dtIVA_011.A1Bar2Column.ColumnName)
            End Set
        End Property

        Public Property A1ParIva2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A1ParIva2Column), Me.dtIVA_011.A1ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A1ParIva2Column), Value, Me.dtIVA_011.A1ParIva2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as the third argument of GetFieldlong. Only
        ''' this form has a setter, so writes always go through SetField without the flag.
        ''' </summary>
        Public Property A1Cred() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A1CredColumn), Me.dtIVA_011.A1CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.A1CredColumn), Value, Me.dtIVA_011.A1CredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic allows a property to be overloaded by its parameter list. So row.A1Cred
        ''' reads with False, while row.A1Cred(True) passes True to the same helper and reads the
        ''' same cell.
        ''' </summary>
        Public ReadOnly Property A1Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A1CredColumn), Me.dtIVA_011.A1CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A2Codifica and A2DesAtt are plain string columns read and written through the shared
        ''' helpers. No check links the two values to each other.
        ''' </summary>
        Public Property A2Codifica() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A2CodificaColumn), Me.dtIVA_011.A2CodificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A2CodificaColumn), Value, Me.dtIVA_011.A2CodificaColumn.ColumnName)
            End Set
        End Property

        Public Property A2DesAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A2DesAttColumn), Me.dtIVA_011.A2DesAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A2DesAttColumn), Value, Me.dtIVA_011.A2DesAttColumn.ColumnName)
            End Set
        End Property

        Public Property A3() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A3Column), Me.dtIVA_011.A3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A3Column), Value, Me.dtIVA_011.A3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A4c1 and A4c2 are separate string columns even though their names differ only by the
        ''' suffix. Each accessor reads and writes only its own column.
        ''' </summary>
        Public Property A4c1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A4c1Column), Me.dtIVA_011.A4c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A4c1Column), Value, Me.dtIVA_011.A4c1Column.ColumnName)
            End Set
        End Property

        Public Property A4c2() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A4c2Column), Me.dtIVA_011.A4c2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A4c2Column), Value, Me.dtIVA_011.A4c2Column.ColumnName)
            End Set
        End Property

        Public Property A4ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_011.A4ParIvaColumn), Me.dtIVA_011.A4ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_011.A4ParIvaColumn), Value, Me.dtIVA_011.A4ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A5Acqc1 follows the same pairing as A1Cred: the parameterless form reads with False and
        ''' can be written, and the bolNegative overload below is read-only.
        ''' </summary>
        Public Property A5Acqc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Acqc1Column), Me.dtIVA_011.A5Acqc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.A5Acqc1Column), Value, Me.dtIVA_011.A5Acqc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A5Acqc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Acqc1Column), Me.dtIVA_011.A5Acqc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as A5Acqc1, but bound to the A5Acqc2 column. Editing one of these two
        ''' properties must not be copied onto the other's column by mistake.
        ''' </summary>
        Public Property A5Acqc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Acqc2Column), Me.dtIVA_011.A5Acqc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.A5Acqc2Column), Value, Me.dtIVA_011.A5Acqc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A5Acqc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Acqc2Column), Me.dtIVA_011.A5Acqc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A5Serc1 uses the same long-field pattern. The parameterless getter passes False, and the
        ''' setter sends the Long straight to SetField.
        ''' </summary>
        Public Property A5Serc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Serc1Column), Me.dtIVA_011.A5Serc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.A5Serc1Column), Value, Me.dtIVA_011.A5Serc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards the caller's bolNegative to GetFieldlong for the
        ''' A5Serc1 column. It shares the cell with the parameterless property above.
        ''' </summary>
        Public ReadOnly Property A5Serc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Serc1Column), Me.dtIVA_011.A5Serc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A5Serc2 reads with the flag fixed at False, like the other parameterless long
        ''' properties. Its setter writes through SetField with the A5Serc2 column name.
        ''' </summary>
        Public Property A5Serc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_011.A5Serc2Column), Me.dtIVA_011.A5Serc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtIVA_011.A5Serc2Column), Value, Me.dtIVA_011.A5Serc2Column.ColumnName)
            End Set
        End Property

    End Class

End Class

' Defines a typed DataSet holding one table, "740_637", whose rows carry string key columns,
' short-valued code columns, long amount columns and system columns, with typed property access to
' each field. The outer class builds the table or rebuilds it from a serialized schema, and binds
' its table field through InitVars. The inner table class builds the column schema and a
' five-column primary key, and keeps a field for each column. The row class caches its typed table
' and routes every property through the base row's GetField and SetField helpers. Column fields
' must be bound before any row property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


''' <summary>
''' The typed DataSet exposes its single table through the _740_637 property; after construction,
''' deserialization or cloning, the dt740_637 field must point at the table actually held in Tables.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_637
    Inherits DataSetBase
#Region " DataTables "
    ''' <summary>
    ''' Cached reference to the table in Tables, set by InitClass or rebound by InitVars; it is
    ''' Nothing if a deserialized schema had no "740_637" table.
    ''' </summary>
    Private dt740_637 As _740_637DataTable
#End Region

#Region " Classi Interne "
    ''' <summary>
    ''' The typed table keeps one DataColumn field per column so row properties can index by column
    ''' object rather than by name; these fields are only valid after InitClass or InitVars has run.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_637DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable
#Region " DataColumn "
        ''' <summary>
        ''' Column fields are filled either by InitClass, which creates the columns, or by InitVars,
        ''' which looks up columns that already exist by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcP80Provenienza As DataColumn
        Private dcP80ParIva As DataColumn
        Private dcP80CodId As DataColumn
        Private dcP80TipoInv As DataColumn
        Private dcP80AmmInv As DataColumn
        Private dcP80Codice As DataColumn
        Private dcP80AmmDetr As DataColumn
        Private dcP80AmmDetr50 As DataColumn
        Private dcP80ProStato As DataColumn
        Private dcP80Interessi As DataColumn
        Private dcP80Detraz As DataColumn
        Private dcP80EccDetraz As DataColumn

        ''' <summary>
        ''' The system columns sit outside the data columns, and two of them, Sys_NumArc and
        ''' Sys_Identity, take part in the primary key built in InitClass.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Costruttori "
        ''' <summary>
        ''' Builds the full schema through InitClass before setting database metadata, so a table
        ''' made this way is ready to hold rows at once.
        ''' </summary>
        Friend Sub New()
            MyBase.new("740_637")

            InitClass()

            ' Database name, year, schema, update order and program namespace are stored on the
            ' base table for use by the persistence layer; both constructors set identical values.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and builds no columns; in the DataSet's
        ''' deserialization path the columns arrive later through Merge and are bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.new(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
#End Region

#Region " Gestione DataColumns "
        ''' <summary>
        ''' Rebinds every column field by name to the columns already in the collection;
        ''' DataColumnCollection returns Nothing for a name it lacks, so a missing column leaves its
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcP80Provenienza = MyBase.Columns("P80Provenienza")
            Me.dcP80ParIva = MyBase.Columns("P80ParIva")
            Me.dcP80CodId = MyBase.Columns("P80CodId")
            Me.dcP80TipoInv = MyBase.Columns("P80TipoInv")
            Me.dcP80AmmInv = MyBase.Columns("P80AmmInv")
            Me.dcP80Codice = MyBase.Columns("P80Codice")
            Me.dcP80AmmDetr = MyBase.Columns("P80AmmDetr")
            Me.dcP80AmmDetr50 = MyBase.Columns("P80AmmDetr50")
            Me.dcP80ProStato = MyBase.Columns("P80ProStato")
            Me.dcP80Interessi = MyBase.Columns("P80Interessi")
            Me.dcP80Detraz = MyBase.Columns("P80Detraz")
            Me.dcP80EccDetraz = MyBase.Columns("P80EccDetraz")

            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates all columns in a fixed order and adds each to the collection, then adds the key
        ''' constraint; the constraint must come last because it refers to columns that must already
        ''' be in the table.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength on string columns is enforced by DataColumn, so assigning a longer string,
            ' for example 7 characters to DatVar with limit 6, throws instead of truncating.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property tags the three key columns for code that reads column
            ' metadata; it does not by itself create any constraint.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Short and Long columns have no MaxLength; their range is the range of the .NET type.
            Me.dcP80Provenienza = New DataColumn("P80Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Provenienza)
            Me.dcP80ParIva = New DataColumn("P80ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP80ParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcP80ParIva)
            Me.dcP80CodId = New DataColumn("P80CodId", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcP80CodId.MaxLength = 20
            MyBase.Columns.Add(Me.dcP80CodId)
            Me.dcP80TipoInv = New DataColumn("P80TipoInv", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80TipoInv)
            Me.dcP80AmmInv = New DataColumn("P80AmmInv", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmInv)
            Me.dcP80Codice = New DataColumn("P80Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Codice)
            Me.dcP80AmmDetr = New DataColumn("P80AmmDetr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmDetr)
            Me.dcP80AmmDetr50 = New DataColumn("P80AmmDetr50", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmDetr50)
            Me.dcP80ProStato = New DataColumn("P80ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80ProStato)
            Me.dcP80Interessi = New DataColumn("P80Interessi", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Interessi)
            Me.dcP80Detraz = New DataColumn("P80Detraz", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Detraz)
            Me.dcP80EccDetraz = New DataColumn("P80EccDetraz", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80EccDetraz)

            ' Sys_NumArc holds up to 3 characters and is the fourth part of the primary key.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity cannot be null and is numbered by the table itself: with seed 1 and
            ' step 1, the first three new rows get 1, 2 and 3 within this table instance.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic must be set before a row is added, because it disallows null and has no
            ' default value or auto-increment.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The final argument True makes this unique constraint the table's primary key, so
            ' Rows.Find works on these five columns in this order and adding a row with a
            ' duplicate key throws a ConstraintException.
            Me.Constraints.Add( _
                        New System.Data.UniqueConstraint( _
                            "Uqc740_637", _
                            New DataColumn() _
                            { _
                            Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, _
                            Me.dcSys_Identity _
                            }, True))
        End Sub
#End Region

#Region " Public Property Columns "
        ''' <summary>
        ''' Each Column property returns the cached field unchanged, so it reflects whatever
        ''' InitClass or InitVars last bound.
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
        Public ReadOnly Property P80ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcP80Provenienza
            End Get
        End Property
        Public ReadOnly Property P80ParIvaColumn() As DataColumn
            Get
                Return Me.dcP80ParIva
            End Get
        End Property
        Public ReadOnly Property P80CodIdColumn() As DataColumn
            Get
                Return Me.dcP80CodId
            End Get
        End Property
        Public ReadOnly Property P80TipoInvColumn() As DataColumn
            Get
                Return Me.dcP80TipoInv
            End Get
        End Property
        Public ReadOnly Property P80AmmInvColumn() As DataColumn
            Get
                Return Me.dcP80AmmInv
            End Get
        End Property
        Public ReadOnly Property P80CodiceColumn() As DataColumn
            Get
                Return Me.dcP80Codice
            End Get
        End Property
        Public ReadOnly Property P80AmmDetrColumn() As DataColumn
            Get
                Return Me.dcP80AmmDetr
            End Get
        End Property
        Public ReadOnly Property P80AmmDetr50Column() As DataColumn
            Get
                Return Me.dcP80AmmDetr50
            End Get
        End Property
        Public ReadOnly Property P80ProStatoColumn() As DataColumn
            Get
                Return Me.dcP80ProStato
            End Get
        End Property
        Public ReadOnly Property P80InteressiColumn() As DataColumn
            Get
                Return Me.dcP80Interessi
            End Get
        End Property
        Public ReadOnly Property P80DetrazColumn() As DataColumn
            Get
                Return Me.dcP80Detraz
            End Get
        End Property
        Public ReadOnly Property P80EccDetrazColumn() As DataColumn
            Get
                Return Me.dcP80EccDetraz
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
#End Region

#Region " Properties "
        ''' <summary>
        ''' Counts every row in Rows, including rows whose state is Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position to the typed row; an out-of-range index throws from
        ''' the Rows indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_637Row
            Get
                Return CType(MyBase.Rows(index), _740_637Row)
            End Get
        End Property
#End Region

#Region " Metodi "
        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance; InitVars then points that instance's
        ''' column fields at its own columns, so its typed accessors do not use columns of the
        ''' original table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_637DataTable = CType(MyBase.Clone, _740_637DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds; the returned row is
        ''' detached until Add_740_637Row and already has its next Sys_Identity value.
        ''' </summary>
        Public Function New_740_637Row() As _740_637Row
            Return CType(Me.NewRow, _740_637Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so no deletion remains for a later update to see.
        ''' </summary>
        Public Sub Remove_740_637Row(ByVal row As _740_637Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding checks the primary key constraint and the non-null columns, so a row with a
        ''' duplicate key or a null Sys_NumDic is rejected here.
        ''' </summary>
        Public Sub Add_740_637Row(ByVal row As _740_637Row)
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Makes the table usable in For Each; items come out typed as DataRow and need a cast to
        ''' _740_637Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including during NewRow, Merge and
        ''' loading, so every row in this table is a _740_637Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_637Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to DataTable so its row handling matches the rows built in
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_637Row)
        End Function
#End Region

#Region " Find "
        ''' <summary>
        ''' Arguments must follow the primary key column order set in InitClass; Rows.Find returns
        ''' Nothing when no row matches, and the cast passes that Nothing through.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String _
                                          , ByVal ChiavePadreCustom As String _
                                          , ByVal ChiaveCustom As String _
                                          , ByVal Sys_NumArc As String _
                                          , ByVal Sys_Identity As Integer) As _740_637Row
            Return CType(MyBase.Rows.Find(New Object() _
            { _
            ChiavePadreDic _
            , ChiavePadreCustom _
            , ChiaveCustom _
            , Sys_NumArc _
            , Sys_Identity _
            }) _
            , _740_637Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' The typed row maps each column to a property; getters go through the base row's
    ''' type-specific GetField helpers and setters through SetField, passing both the current value
    ''' and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_637Row
        Inherits DataRowBase
#Region " DataTable di riferimento "
        ''' <summary>
        ''' Cached typed parent table, so each property can reach its column field without a cast on
        ''' every access.
        ''' </summary>
        Private dt740_637 As _740_637DataTable
#End Region

#Region " Costruttori "
        ''' <summary>
        ''' Table is set by the time the base constructor returns, so the cast here yields the table
        ''' that is creating the row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_637 = CType(Me.Table, _740_637DataTable)
        End Sub
#End Region

#Region " Proprieta' Riga => Colonne "
        ''' <summary>
        ''' Each property passes the current cell value and the column name to the base helpers,
        ''' which decide how values are read and written.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.FLAGColumn), Me.dt740_637.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.FLAGColumn), Value, Me.dt740_637.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.DatVarColumn), Me.dt740_637.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.DatVarColumn), Value, Me.dt740_637.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.OraVarColumn), Me.dt740_637.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.OraVarColumn), Value, Me.dt740_637.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.FlagEditColumn), Me.dt740_637.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.FlagEditColumn), Value, Me.dt740_637.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.ChiavePadreDicColumn), Me.dt740_637.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.ChiavePadreDicColumn), Value, Me.dt740_637.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.ChiavePadreCustomColumn), Me.dt740_637.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.ChiavePadreCustomColumn), Value, Me.dt740_637.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.ChiaveCustomColumn), Me.dt740_637.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.ChiaveCustomColumn), Value, Me.dt740_637.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property P80Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_637.P80ProvenienzaColumn), Me.dt740_637.P80ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_637.P80ProvenienzaColumn), Value, Me.dt740_637.P80ProvenienzaColumn.ColumnName)

            End Set
        End Property

        Public Property P80ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.P80ParIvaColumn), Me.dt740_637.P80ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.P80ParIvaColumn), Value, Me.dt740_637.P80ParIvaColumn.ColumnName)

            End Set
        End Property

        Public Property P80CodId() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.P80CodIdColumn), Me.dt740_637.P80CodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.P80CodIdColumn), Value, Me.dt740_637.P80CodIdColumn.ColumnName)

            End Set
        End Property

        Public Property P80TipoInv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_637.P80TipoInvColumn), Me.dt740_637.P80TipoInvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString must occur inside "0|1|2|3|4|5"; since a Short's text is digits
                ' with an optional sign, only 0 to 5 match. For example, 3 is stored, while 7 or
                ' -1 shows a message box and leaves the field unchanged.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80TipoInv della tabella 740_637", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_637.P80TipoInvColumn), Value, Me.dt740_637.P80TipoInvColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False for bolNegative; callers that need the other
        ''' handling use the overload with a parameter.
        ''' </summary>
        Public Property P80AmmInv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmInvColumn), Me.dt740_637.P80AmmInvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80AmmInvColumn), Value, Me.dt740_637.P80AmmInvColumn.ColumnName)

            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that hands the caller's bolNegative flag to GetFieldlong; the same
        ''' pattern repeats for every Long column.
        ''' </summary>
        Public ReadOnly Property P80AmmInv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmInvColumn), Me.dt740_637.P80AmmInvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80Codice() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_637.P80CodiceColumn), Me.dt740_637.P80CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring check as P80TipoInv: only 0 to 5 are stored, and any other value
                ' only raises a message box.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Codice della tabella 740_637", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_637.P80CodiceColumn), Value, Me.dt740_637.P80CodiceColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P80AmmDetr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmDetrColumn), Me.dt740_637.P80AmmDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80AmmDetrColumn), Value, Me.dt740_637.P80AmmDetrColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property P80AmmDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmDetrColumn), Me.dt740_637.P80AmmDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80AmmDetr50() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmDetr50Column), Me.dt740_637.P80AmmDetr50Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80AmmDetr50Column), Value, Me.dt740_637.P80AmmDetr50Column.ColumnName)

            End Set
        End Property
        Public ReadOnly Property P80AmmDetr50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80AmmDetr50Column), Me.dt740_637.P80AmmDetr50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike P80TipoInv and P80Codice, this Short setter stores any value without checking it
        ''' against a list.
        ''' </summary>
        Public Property P80ProStato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_637.P80ProStatoColumn), Me.dt740_637.P80ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_637.P80ProStatoColumn), Value, Me.dt740_637.P80ProStatoColumn.ColumnName)

            End Set
        End Property

        Public Property P80Interessi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80InteressiColumn), Me.dt740_637.P80InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80InteressiColumn), Value, Me.dt740_637.P80InteressiColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property P80Interessi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80InteressiColumn), Me.dt740_637.P80InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80Detraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80DetrazColumn), Me.dt740_637.P80DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80DetrazColumn), Value, Me.dt740_637.P80DetrazColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property P80Detraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80DetrazColumn), Me.dt740_637.P80DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80EccDetraz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80EccDetrazColumn), Me.dt740_637.P80EccDetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_637.P80EccDetrazColumn), Value, Me.dt740_637.P80EccDetrazColumn.ColumnName)

            End Set
        End Property
        Public ReadOnly Property P80EccDetraz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_637.P80EccDetrazColumn), Me.dt740_637.P80EccDetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The system column properties have no validation; Sys_Identity can be overwritten here
        ''' even though the table numbers it automatically, and any such value still has to keep the
        ''' primary key unique.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_637.Sys_NumArcColumn), Me.dt740_637.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_637.Sys_NumArcColumn), Value, Me.dt740_637.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_637.Sys_IdentityColumn), Me.dt740_637.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_637.Sys_IdentityColumn), Value, Me.dt740_637.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_637.Sys_NumDicColumn), Me.dt740_637.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_637.Sys_NumDicColumn), Value, Me.dt740_637.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class
#End Region

#Region " Costruttori "
    ''' <summary>
    ''' Builds a fresh DataSet containing an empty, fully typed table.
    ''' </summary>
    Public Sub New()
        MyBase.new()

        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema is restored before the row data, so the data loaded
    ''' last has columns to fill.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.new()

        ' If the serialization info holds no "XmlSchema" string, the Else branch builds the
        ' default schema instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed wrapper is added empty, under the same table name, so the Merge below
            ' fills its columns in place rather than adding a plain DataTable.
            If Not ds.Tables("740_637") Is Nothing Then
                MyBase.Tables.Add(New _740_637DataTable(ds.Tables("740_637")))
            End If

            ' Name and constraint enforcement come from the deserialized schema, not from the
            ' defaults used in InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add copies the deserialized columns and constraints into the
            ' existing typed table; preserveChanges False lets incoming values win.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Binds the table field and then the column fields to the merged schema; without this,
            ' row properties would see Nothing columns.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' DataSet.GetSerializationData reads the row data stored in the serialization info into
        ' the schema built above.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name, so it works after Clone or deserialization; when no such table
    ''' exists, the field stays Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_637 = CType(MyBase.Tables("740_637"), _740_637DataTable)
        If Not Me.dt740_637 Is Nothing Then
            Me.dt740_637.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default build path: names the DataSet, turns on constraint checking and adds a new typed
    ''' table, whose constructor creates all columns.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_637"
        ' With EnforceConstraints True, the primary key and the non-null columns are checked as
        ' rows are added or changed.
        MyBase.EnforceConstraints = True

        Me.dt740_637 = New _740_637DataTable()
        MyBase.Tables.Add(Me.dt740_637)
    End Sub
#End Region

#Region " ShouldSerialize "
    ''' <summary>
    ''' Returning False keeps the framework from persisting the Tables collection separately,
    ''' because the constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False likewise skips Relations, since this DataSet defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " GetTabella "
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass does not
    ''' match; it returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In MyBase.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

#End Region

#Region " Properties "
    ''' <summary>
    ''' Returns the cached field, which is Nothing if the table was absent from a deserialized
    ''' schema.
    ''' </summary>
    Public ReadOnly Property _740_637() As _740_637DataTable
        Get
            Return Me.dt740_637
        End Get
    End Property
#End Region

#Region " Override Methods "
    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_637; InitVars then rebinds the clone's
    ''' table and column fields so they point at the clone's own objects.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_637 = CType(MyBase.Clone, ds740_637)

        cln.InitVars()

        Return cln
    End Function
#End Region

End Class

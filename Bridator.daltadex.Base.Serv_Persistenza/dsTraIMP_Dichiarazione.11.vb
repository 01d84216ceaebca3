' Defines a strongly typed table and row pair inside a partial dataset class: the table hands out
' typed rows, and each row reads and writes its cells through the table's column objects. Rows
' come from the table: NewRow calls NewRowFromBuilder, which builds an _IMP_072Row, and the row's
' constructor caches its owning table so every property can reach its DataColumn. Reads go through
' GetFieldString, GetFieldShort, GetFieldDec and GetFieldlong of the base row, and writes go
' through SetField; each call gets the cell value and the column name. Two Short setters accept
' only a fixed list of values and show a message box instead of writing any other value. Rows are
' looked up by a three-part key of ChiavePadre, ChiaveCustom and Sys_NumArc.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _IMP_072DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Table Columns"


#Region "Specific Columns"


#Region "AltreSoglieCPB"

        ''' <summary>
        ''' Like every ...Column property here, it returns the DataColumn stored in its dc field
        ''' without creating or checking it. Callers get the column object itself, which they can
        ''' use as a row indexer key instead of the column name.
        ''' </summary>
        Public ReadOnly Property AltreSoglieCPBColumn() As DataColumn
            Get
                Return dcAltreSoglieCPB
            End Get
        End Property

#End Region


#Region "SogliaCPB"

        Public ReadOnly Property SogliaCPBColumn() As DataColumn
            Get
                Return dcSogliaCPB
            End Get
        End Property

#End Region


#Region "SogliaCPBCombo"

        Public ReadOnly Property SogliaCPBComboColumn() As DataColumn
            Get
                Return dcSogliaCPBCombo
            End Get
        End Property

#End Region


#Region "EccIndedCorrNonRip"

        Public ReadOnly Property EccIndedCorrNonRipColumn() As DataColumn
            Get
                Return dcEccIndedCorrNonRip
            End Get
        End Property

#End Region


#Region "F121NonRip"

        Public ReadOnly Property F121NonRipColumn() As DataColumn
            Get
                Return dcF121NonRip
            End Get
        End Property

#End Region


#Region "FlagCod98"

        Public ReadOnly Property FlagCod98Column() As DataColumn
            Get
                Return dcFlagCod98
            End Get
        End Property

#End Region


#Region "TotRettPlusv"

        Public ReadOnly Property TotRettPlusvColumn() As DataColumn
            Get
                Return dcTotRettPlusv
            End Get
        End Property

#End Region


#Region "TotRettSopravvAtt"

        Public ReadOnly Property TotRettSopravvAttColumn() As DataColumn
            Get
                Return dcTotRettSopravvAtt
            End Get
        End Property

#End Region


#Region "TotRettMinusv"

        Public ReadOnly Property TotRettMinusvColumn() As DataColumn
            Get
                Return dcTotRettMinusv
            End Get
        End Property

#End Region


#Region "TotRettSopravvPass"

        Public ReadOnly Property TotRettSopravvPassColumn() As DataColumn
            Get
                Return dcTotRettSopravvPass
            End Get
        End Property

#End Region


#Region "TotRettPerdCred"

        Public ReadOnly Property TotRettPerdCredColumn() As DataColumn
            Get
                Return dcTotRettPerdCred
            End Get
        End Property

#End Region


#Region "DaRV69A"

        Public ReadOnly Property DaRV69AColumn() As DataColumn
            Get
                Return dcDaRV69A
            End Get
        End Property

#End Region


#Region "Totc3"

        Public ReadOnly Property Totc3Column() As DataColumn
            Get
                Return dcTotc3
            End Get
        End Property

#End Region


#Region "Filler15"

        Public ReadOnly Property Filler15Column() As DataColumn
            Get
                Return dcFiller15
            End Get
        End Property

#End Region


#Region "CP_ReddConc"

        Public ReadOnly Property CP_ReddConcColumn() As DataColumn
            Get
                Return dcCP_ReddConc
            End Get
        End Property

#End Region


#Region "CP_ReddAnteRett"

        Public ReadOnly Property CP_ReddAnteRettColumn() As DataColumn
            Get
                Return dcCP_ReddAnteRett
            End Get
        End Property

#End Region


#Region "CP_TassReddConc"

        Public ReadOnly Property CP_TassReddConcColumn() As DataColumn
            Get
                Return dcCP_TassReddConc
            End Get
        End Property

#End Region


#End Region


#End Region

#Region "Iterator"

        ''' <summary>
        ''' Count mirrors Rows.Count, so it includes rows whose RowState is Deleted but not yet
        ''' accepted. Valid indexes for Item run from 0 to Count - 1.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows by position, not by key, so an index outside 0 to Count - 1 makes
        ''' DataRowCollection throw IndexOutOfRangeException. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table an _IMP_072Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IMP_072Row
            Get
                Return CType(Me.Rows(index), _IMP_072Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns the Rows enumerator, so For Each yields items typed as Object. Each item is an
        ''' _IMP_072Row, so a loop such as For Each r As _IMP_072Row In table works.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region

#Region "CRUD"

        ''' <summary>
        ''' MyBase.Clone copies the schema without the rows and creates the copy with this table's
        ''' runtime type, which is why the cast to _IMP_072DataTable holds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IMP_072DataTable = CType(MyBase.Clone(), _IMP_072DataTable)
            ' InitVars runs on the copy, not on Me, and only after the base clone has given the
            ' copy its columns, so whatever InitVars sets up belongs to the new table.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder and fills in column defaults, but the
        ''' row stays Detached until it is passed to Add_IMP_072Row. A row that is never added does
        ''' not appear in Rows, Count or FindByKey.
        ''' </summary>
        Public Function New_IMP_072Row() As _IMP_072Row
            Return CType(Me.NewRow(), _IMP_072Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' The row therefore no longer shows up among the table's changes, and no deletion is
        ''' recorded for it.
        ''' </summary>
        Public Sub Remove_IMP_072Row(ByVal row As _IMP_072Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the table's constraints at the moment of adding. If the key columns form
        ''' the primary key, a row whose ChiavePadre, ChiaveCustom and Sys_NumArc match an existing
        ''' row raises ConstraintException, and a row that already belongs to another table raises
        ''' ArgumentException.
        ''' </summary>
        Public Sub Add_IMP_072Row(ByVal row As _IMP_072Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' DataTable calls this whenever it makes a row, both from NewRow and while loading data,
        ''' so every row held by the table is an _IMP_072Row. The casts in Item, New_IMP_072Row and
        ''' FindByKey depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IMP_072Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it allocates typed row arrays, which keeps
        ''' those arrays consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_072Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against the table's primary key columns in the order those
        ''' columns are declared, so the arguments must follow that order. With no primary key set
        ''' it throws MissingPrimaryKeyException, and with no match it returns Nothing, which the
        ''' cast passes through. For example, FindByKey("A", "B", "1") finds only a row whose key
        ''' columns hold exactly those three strings in that order.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IMP_072Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IMP_072Row)
        End Function

#End Region

    End Class


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _IMP_072Row
        Inherits DataRowBase

#Region "Private Members"

#End Region

#Region "Ctor"

        ''' <summary>
        ''' Friend constructor, called by NewRowFromBuilder with the builder the table supplies.
        ''' Code outside the assembly gets new rows through New_IMP_072Row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, already typed, so each property can reach its column
            ' objects without casting Table on every access. The cast holds because this row is
            ' built by _IMP_072DataTable.NewRowFromBuilder.
            dtIMP_072 = CType(Me.Table, _IMP_072DataTable)
        End Sub

#End Region

#Region "Properties"


#Region "Generic Columns"


#Region "Generic Columns - Descrittivi flusso"


#Region "FLAG"

        ''' <summary>
        ''' Each property reads the current cell through Me(column) and hands it, with the column
        ''' name, to a typed getter of DataRowBase. Each setter passes the new value and the name to
        ''' SetField. Conversion is left to those base methods, and the properties add no checks of
        ''' their own except in Calc_F and CausaEsclStudi.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.FLAGColumn), dtIMP_072.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.FLAGColumn), value, dtIMP_072.FLAGColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "DatVar"

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.DatVarColumn), dtIMP_072.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.DatVarColumn), value, dtIMP_072.DatVarColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "OraVar"

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.OraVarColumn), dtIMP_072.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.OraVarColumn), value, dtIMP_072.OraVarColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "FlagEdit"

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.FlagEditColumn), dtIMP_072.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.FlagEditColumn), value, dtIMP_072.FlagEditColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "ChiavePadre"

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and the Sys_NumArc column are the three values FindByKey
        ''' searches on, so changing either of these on a row already in the table changes which key
        ''' finds that row.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.ChiavePadreColumn), dtIMP_072.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.ChiavePadreColumn), value, dtIMP_072.ChiavePadreColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "ChiaveCustom"

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.ChiaveCustomColumn), dtIMP_072.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.ChiaveCustomColumn), value, dtIMP_072.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

#End Region


#End Region


#Region "Generic Columns - Tecnico temporale Validita"


#Region "Provenienza"

        ''' <summary>
        ''' Unlike Calc_F and CausaEsclStudi, this Short setter writes any value without checking it
        ''' against a list.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.ProvenienzaColumn), dtIMP_072.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dtIMP_072.ProvenienzaColumn), value, dtIMP_072.ProvenienzaColumn.ColumnName)
            End Set
        End Property

#End Region


#End Region


#Region "Generic Columns - Descrittivi Docking"


#Region "ForzaQuadro"

        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.ForzaQuadroColumn), dtIMP_072.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.ForzaQuadroColumn), value, dtIMP_072.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

#End Region


#End Region


#Region "Generic Columns - Calcolo"


#Region "Calc_F"

        Public Property Calc_F() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.Calc_FColumn), dtIMP_072.Calc_FColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on "0|1". Value 0 gives "0" and value 1 gives "1",
                ' both found. Value 2 gives "2" and value 10 gives "10", neither found. So only 0
                ' and 1 pass.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value is reported in a modal message box and the cell keeps its
                    ' previous content. No exception reaches the caller, so code that sets this
                    ' property cannot tell from the call alone whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella IMP_072", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Me(dtIMP_072.Calc_FColumn), value, dtIMP_072.Calc_FColumn.ColumnName)
                End If
            End Set
        End Property

#End Region


#End Region


#End Region


#Region "Specific Columns"


#Region "F1Codif"

        Public Property F1Codif() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.F1CodifColumn), dtIMP_072.F1CodifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.F1CodifColumn), value, dtIMP_072.F1CodifColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "F1DesAt"

        Public Property F1DesAt() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.F1DesAtColumn), dtIMP_072.F1DesAtColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.F1DesAtColumn), value, dtIMP_072.F1DesAtColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "CausaEsclStudi"

        Public Property CausaEsclStudi() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.CausaEsclStudiColumn), dtIMP_072.CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test on a longer list. Value 7 gives "7", which is found, so it
                ' is stored. Value 14 gives "14", found as the last entry. Value 8 gives "8", not
                ' found, so the message box appears and nothing is written. The accepted set is
                ' therefore 0 to 7 and 14.
                If Not "0|1|2|3|4|5|6|7|14".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella IMP_072", value.ToString()), MsgBoxStyle.OkOnly)
                Else
                    MyBase.SetField(Me(dtIMP_072.CausaEsclStudiColumn), value, dtIMP_072.CausaEsclStudiColumn.ColumnName)
                End If
            End Set
        End Property

#End Region


#Region "SocAgricola"

        Public Property SocAgricola() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.SocAgricolaColumn), dtIMP_072.SocAgricolaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.SocAgricolaColumn), value, dtIMP_072.SocAgricolaColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "Filler06"

        Public Property Filler06() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler06Column), dtIMP_072.Filler06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.Filler06Column), value, dtIMP_072.Filler06Column.ColumnName)
            End Set
        End Property

#End Region


#Region "Filler07"

        Public Property Filler07() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler07Column), dtIMP_072.Filler07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.Filler07Column), value, dtIMP_072.Filler07Column.ColumnName)
            End Set
        End Property

#End Region


#Region "Filler08"

        Public Property Filler08() As String
            Get
                Return MyBase.GetFieldString(Me(dtIMP_072.Filler08Column), dtIMP_072.Filler08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dtIMP_072.Filler08Column), value, dtIMP_072.Filler08Column.ColumnName)
            End Set
        End Property

#End Region


#Region "UtileLordo"

        ''' <summary>
        ''' The parameterless getter always passes False as the third argument of GetFieldDec, while
        ''' the overload below lets the caller choose that flag.
        ''' </summary>
        Public Property UtileLordo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.UtileLordoColumn), dtIMP_072.UtileLordoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dtIMP_072.UtileLordoColumn), value, dtIMP_072.UtileLordoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload on the same column. VB tells it apart from the settable UtileLordo by
        ''' its argument, so UtileLordo(True) reads through this overload, while UtileLordo = x
        ''' writes through the other one.
        ''' </summary>
        Public ReadOnly Property UtileLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.UtileLordoColumn), dtIMP_072.UtileLordoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "IrapLorda_Flag"

        Public Property IrapLorda_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtIMP_072.IrapLorda_FlagColumn), dtIMP_072.IrapLorda_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dtIMP_072.IrapLorda_FlagColumn), value, dtIMP_072.IrapLorda_FlagColumn.ColumnName)
            End Set
        End Property

#End Region


#Region "IrapLorda"

        Public Property IrapLorda() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.IrapLordaColumn), dtIMP_072.IrapLordaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.IrapLordaColumn), value, dtIMP_072.IrapLordaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern, using GetFieldlong, so IrapLorda(False) returns exactly what
        ''' IrapLorda returns.
        ''' </summary>
        Public ReadOnly Property IrapLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.IrapLordaColumn), dtIMP_072.IrapLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "PerditaLordo"

        Public Property PerditaLordo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.PerditaLordoColumn), dtIMP_072.PerditaLordoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dtIMP_072.PerditaLordoColumn), value, dtIMP_072.PerditaLordoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditaLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIMP_072.PerditaLordoColumn), dtIMP_072.PerditaLordoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "CompPos_AmmortUnico"

        ''' <summary>
        ''' The CompPos_ and PlusvAut_c1 properties repeat the Long pattern. Each has a settable
        ''' property that passes False to GetFieldlong and a read-only overload that passes the
        ''' caller's bolNegative through.
        ''' </summary>
        Public Property CompPos_AmmortUnico() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_AmmortUnicoColumn), dtIMP_072.CompPos_AmmortUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.CompPos_AmmortUnicoColumn), value, dtIMP_072.CompPos_AmmortUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AmmortUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_AmmortUnicoColumn), dtIMP_072.CompPos_AmmortUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "CompPos_RettifUnico"

        Public Property CompPos_RettifUnico() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_RettifUnicoColumn), dtIMP_072.CompPos_RettifUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.CompPos_RettifUnicoColumn), value, dtIMP_072.CompPos_RettifUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_RettifUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_RettifUnicoColumn), dtIMP_072.CompPos_RettifUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "CompPos_AccantUnico"

        Public Property CompPos_AccantUnico() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_AccantUnicoColumn), dtIMP_072.CompPos_AccantUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.CompPos_AccantUnicoColumn), value, dtIMP_072.CompPos_AccantUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_AccantUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_AccantUnicoColumn), dtIMP_072.CompPos_AccantUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "CompPos_TotUnico"

        ''' <summary>
        ''' Values are written as given. None of these setters derives CompPos_TotUnico from
        ''' CompPos_AmmortUnico, CompPos_RettifUnico or CompPos_AccantUnico, so any total must be
        ''' set by the caller.
        ''' </summary>
        Public Property CompPos_TotUnico() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_TotUnicoColumn), dtIMP_072.CompPos_TotUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.CompPos_TotUnicoColumn), value, dtIMP_072.CompPos_TotUnicoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.CompPos_TotUnicoColumn), dtIMP_072.CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#Region "PlusvAut_c1"

        Public Property PlusvAut_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.PlusvAut_c1Column), dtIMP_072.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dtIMP_072.PlusvAut_c1Column), value, dtIMP_072.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIMP_072.PlusvAut_c1Column), dtIMP_072.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region


#End Region


#End Region

    End Class


End Class

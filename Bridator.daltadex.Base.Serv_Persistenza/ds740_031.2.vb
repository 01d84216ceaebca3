' Defines the typed table and typed row for records of table 740_031 inside the ds740_031 dataset.
' The table class returns its DataColumn objects from dc-prefixed fields, and wraps the row
' collection with a count, an integer indexer, create, add, remove, enumeration and a three-part
' key lookup. NewRowFromBuilder makes every row a _740_031Row, which is why the casts in the
' indexer, New_740_031Row and FindByKey hold. Each row caches its owning table when it is built.
' Every field is then read and written by passing that table's column, and the column's name, to
' the base-class GetField and SetField helpers.
Option Explicit On
Option Strict On

Imports System.Data
Imports System.Data.SqlTypes

Partial Public Class ds740_031
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_031DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column accessors return the DataColumn held in the matching dc field without any lookup
        ''' by name. The row properties use the same column both as the cell index and as the source
        ''' of ColumnName.
        ''' </summary>
        Public ReadOnly Property EC14_ValFisColumn() As DataColumn
            Get
                Return Me.dcEC14_ValFis
            End Get
        End Property


        Public ReadOnly Property EC14_EccResiduaColumn() As DataColumn
            Get
                Return Me.dcEC14_EccResidua
            End Get
        End Property


        ''' <summary>
        ''' EC15 through EC18 each expose the same five columns in the same order: EccPreg, Dec,
        ''' ValCiv, ValFis and EccResidua. The EC1 to EC3 row properties below follow this naming.
        ''' </summary>
        Public ReadOnly Property EC15_EccPregColumn() As DataColumn
            Get
                Return Me.dcEC15_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC15_DecColumn() As DataColumn
            Get
                Return Me.dcEC15_Dec
            End Get
        End Property

        Public ReadOnly Property EC15_ValCivColumn() As DataColumn
            Get
                Return Me.dcEC15_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC15_ValFisColumn() As DataColumn
            Get
                Return Me.dcEC15_ValFis
            End Get
        End Property

        Public ReadOnly Property EC15_EccResiduaColumn() As DataColumn
            Get
                Return Me.dcEC15_EccResidua
            End Get
        End Property

        Public ReadOnly Property EC16_EccPregColumn() As DataColumn
            Get
                Return Me.dcEC16_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC16_DecColumn() As DataColumn
            Get
                Return Me.dcEC16_Dec
            End Get
        End Property

        Public ReadOnly Property EC16_ValCivColumn() As DataColumn
            Get
                Return Me.dcEC16_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC16_ValFisColumn() As DataColumn
            Get
                Return Me.dcEC16_ValFis
            End Get
        End Property

        Public ReadOnly Property EC16_EccResiduaColumn() As DataColumn
            Get
                Return Me.dcEC16_EccResidua
            End Get
        End Property

        Public ReadOnly Property EC17_EccPregColumn() As DataColumn
            Get
                Return Me.dcEC17_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC17_DecColumn() As DataColumn
            Get
                Return Me.dcEC17_Dec
            End Get
        End Property

        Public ReadOnly Property EC17_ValCivColumn() As DataColumn
            Get
                Return Me.dcEC17_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC17_ValFisColumn() As DataColumn
            Get
                Return Me.dcEC17_ValFis
            End Get
        End Property

        Public ReadOnly Property EC17_EccResiduaColumn() As DataColumn
            Get
                Return Me.dcEC17_EccResidua
            End Get
        End Property

        Public ReadOnly Property EC18_EccPregColumn() As DataColumn
            Get
                Return Me.dcEC18_EccPreg
            End Get
        End Property

        Public ReadOnly Property EC18_DecColumn() As DataColumn
            Get
                Return Me.dcEC18_Dec
            End Get
        End Property

        Public ReadOnly Property EC18_ValCivColumn() As DataColumn
            Get
                Return Me.dcEC18_ValCiv
            End Get
        End Property

        Public ReadOnly Property EC18_ValFisColumn() As DataColumn
            Get
                Return Me.dcEC18_ValFis
            End Get
        End Property

        Public ReadOnly Property EC18_EccResiduaColumn() As DataColumn
            Get
                Return Me.dcEC18_EccResidua
            End Get
        End Property

        ''' <summary>
        ''' _Man accessors exist for EC8 to EC11 and EC13 to EC17 only. Code that builds column
        ''' names from an EC number cannot assume every number in that span has one.
        ''' </summary>
        Public ReadOnly Property EC8_ManColumn() As DataColumn
            Get
                Return Me.dcEC8_Man
            End Get
        End Property

        Public ReadOnly Property EC9_ManColumn() As DataColumn
            Get
                Return Me.dcEC9_Man
            End Get
        End Property

        Public ReadOnly Property EC10_ManColumn() As DataColumn
            Get
                Return Me.dcEC10_Man
            End Get
        End Property

        Public ReadOnly Property EC11_ManColumn() As DataColumn
            Get
                Return Me.dcEC11_Man
            End Get
        End Property

        Public ReadOnly Property EC13_ManColumn() As DataColumn
            Get
                Return Me.dcEC13_Man
            End Get
        End Property

        Public ReadOnly Property EC14_ManColumn() As DataColumn
            Get
                Return Me.dcEC14_Man
            End Get
        End Property

        Public ReadOnly Property EC15_ManColumn() As DataColumn
            Get
                Return Me.dcEC15_Man
            End Get
        End Property

        Public ReadOnly Property EC16_ManColumn() As DataColumn
            Get
                Return Me.dcEC16_Man
            End Get
        End Property

        Public ReadOnly Property EC17_ManColumn() As DataColumn
            Get
                Return Me.dcEC17_Man
            End Get
        End Property

        ''' <summary>
        ''' _Bar accessors cover EC1 to EC6, EC8 to EC11 and EC13 to EC17, so EC7 and EC12 have no
        ''' entry here either.
        ''' </summary>
        Public ReadOnly Property EC1_BarColumn() As DataColumn
            Get
                Return Me.dcEC1_Bar
            End Get
        End Property

        Public ReadOnly Property EC2_BarColumn() As DataColumn
            Get
                Return Me.dcEC2_Bar
            End Get
        End Property

        Public ReadOnly Property EC3_BarColumn() As DataColumn
            Get
                Return Me.dcEC3_Bar
            End Get
        End Property

        Public ReadOnly Property EC4_BarColumn() As DataColumn
            Get
                Return Me.dcEC4_Bar
            End Get
        End Property

        Public ReadOnly Property EC5_BarColumn() As DataColumn
            Get
                Return Me.dcEC5_Bar
            End Get
        End Property

        Public ReadOnly Property EC6_BarColumn() As DataColumn
            Get
                Return Me.dcEC6_Bar
            End Get
        End Property

        Public ReadOnly Property EC8_BarColumn() As DataColumn
            Get
                Return Me.dcEC8_Bar
            End Get
        End Property

        Public ReadOnly Property EC9_BarColumn() As DataColumn
            Get
                Return Me.dcEC9_Bar
            End Get
        End Property

        Public ReadOnly Property EC10_BarColumn() As DataColumn
            Get
                Return Me.dcEC10_Bar
            End Get
        End Property

        Public ReadOnly Property EC11_BarColumn() As DataColumn
            Get
                Return Me.dcEC11_Bar
            End Get
        End Property

        Public ReadOnly Property EC13_BarColumn() As DataColumn
            Get
                Return Me.dcEC13_Bar
            End Get
        End Property

        Public ReadOnly Property EC14_BarColumn() As DataColumn
            Get
                Return Me.dcEC14_Bar
            End Get
        End Property

        Public ReadOnly Property EC15_BarColumn() As DataColumn
            Get
                Return Me.dcEC15_Bar
            End Get
        End Property

        Public ReadOnly Property EC16_BarColumn() As DataColumn
            Get
                Return Me.dcEC16_Bar
            End Get
        End Property

        Public ReadOnly Property EC17_BarColumn() As DataColumn
            Get
                Return Me.dcEC17_Bar
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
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
        ''' Returns Rows.Count at the moment of the call. The count includes rows marked Deleted but
        ''' not yet accepted, because the row collection keeps them until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates each row as _740_031Row. An index
        ''' outside 0 to Count - 1 raises IndexOutOfRangeException from the row collection. A
        ''' Deleted row is still returned, but reading its fields throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_031Row
            Get
                Return CType(Me.Rows(index), _740_031Row)
            End Get
        End Property

        ''' <summary>
        ''' The cast relies on MyBase.Clone returning an instance of this same type; a plain
        ''' DataTable would make CType throw InvalidCastException. InitVars runs on the copy before
        ''' it is handed back, so that per-instance setup applies to the clone and not only to the
        ''' original.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _740_031DataTable = CType(MyBase.Clone(), _740_031DataTable)

            cln.InitVars()

            Return cln

        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast holds. The new row is
        ''' detached: it takes no part in Rows, Count or FindByKey until it is passed to
        ''' Add_740_031Row.
        ''' </summary>
        Public Function New_740_031Row() As _740_031Row
            Return CType(Me.NewRow(), _740_031Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so a later adapter update has no delete to send for it. Passing a row that does not
        ''' belong to this table raises an exception.
        ''' </summary>
        Public Sub Remove_740_031Row(ByVal row As _740_031Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add checks the row against the table's constraints. A duplicate primary key raises
        ''' ConstraintException. A row that is already in a table, or that was created by another
        ''' table, raises ArgumentException.
        ''' </summary>
        Public Sub Add_740_031Row(ByVal row As _740_031Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object; each one is a _740_031Row and can be cast back. Adding or
        ''' removing rows while a For Each is running invalidates the enumerator, which then throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Overloads Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The DataTable calls this whenever it needs a new row, both from NewRow and while loading
        ''' data. This is what makes every row held by this table a _740_031Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_031Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable, so row arrays it builds, such as the
        ''' result of Select, have _740_031Row as their element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_031Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the three values against the table's primary key columns, in key
        ''' order. When no row matches it returns Nothing, and the cast also yields Nothing. A table
        ''' without a primary key makes Find throw MissingPrimaryKeyException, and a key with a
        ''' different number of columns throws ArgumentException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_031Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_031Row)
        End Function
    End Class

    <DebuggerStepThrough()> _
    Partial Public Class _740_031Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend, so rows are only created through the table's builder. The owning table is cached
        ''' in dt740_031, so each property below reaches its column without casting Me.Table on
        ''' every access. The class is marked DebuggerStepThrough, so the debugger steps over these
        ''' accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_031 = CType(Me.Table, _740_031DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Getters pass the raw cell from Me.Item and the column name to the base helper
                ' for the property's type, here GetFieldString, which decides the returned String.
                ' Setters hand the new value, the current cell and the column name to SetField.
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.FLAGColumn), dt740_031.FLAGColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.FLAGColumn), value, dt740_031.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.DatVarColumn), dt740_031.DatVarColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.DatVarColumn), value, dt740_031.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.OraVarColumn), dt740_031.OraVarColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.OraVarColumn), value, dt740_031.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.FlagEditColumn), dt740_031.FlagEditColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.FlagEditColumn), value, dt740_031.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' The same name is the first value FindByKey searches on. Changing it can
                ' therefore change which lookup returns this row when it is one of the key
                ' columns.
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.ChiavePadreColumn), dt740_031.ChiavePadreColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.ChiavePadreColumn), value, dt740_031.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return (Me.GetFieldString(Of Object)(Me.Item(dt740_031.ChiaveCustomColumn), dt740_031.ChiaveCustomColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_031.ChiaveCustomColumn), value, dt740_031.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_EC() As Int16
            Get
                Return (Me.GetFieldShort(Of Object)(Me.Item(dt740_031.Calc_ECColumn), dt740_031.Calc_ECColumn.ColumnName))
            End Get
            Set(ByVal value As Int16)
                ' Only 0 and 1 pass, because the test looks for value.ToString() inside the text
                ' "0|1". For example, 1 gives "1", which is found, so the value is stored. 2 gives
                ' "2" and -1 gives "-1"; neither is found, so the cell keeps its old value.
                If "0|1".Contains(value.ToString()) Then
                    Me.SetField(Of Int16)(Me.Item(dt740_031.Calc_ECColumn), value, dt740_031.Calc_ECColumn.ColumnName)
                Else
                    ' The rejected value is reported only by a modal message box. No exception
                    ' reaches the caller, so code that sets Calc_EC cannot tell from the call
                    ' whether the value was kept.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_EC della tabella 740_031", value.ToString()))
                End If
            End Set
        End Property

        Public Property TipoInsSezI() As Int16
            Get
                Return (Me.GetFieldShort(Of Object)(Me.Item(dt740_031.TipoInsSezIColumn), dt740_031.TipoInsSezIColumn.ColumnName))
            End Get
            Set(ByVal value As Int16)
                ' Unlike Calc_EC, this setter writes any Int16 with no check against allowed
                ' values.
                Me.SetField(Of Int16)(Me.Item(dt740_031.TipoInsSezIColumn), value, dt740_031.TipoInsSezIColumn.ColumnName)
            End Set
        End Property

        Public Property EC1_EccPreg() As Int64
            Get
                ' The parameterless getter performs the same read as the bolNegative overload
                ' called with False. The flag goes straight to GetFieldlong as its third argument.
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_EccPregColumn), dt740_031.EC1_EccPregColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC1_EccPregColumn), value, dt740_031.EC1_EccPregColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload with no setter, so writes always go through the parameterless
        ''' property. A caller selects this overload by supplying the Boolean.
        ''' </summary>
        Public ReadOnly Property EC1_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_EccPregColumn), dt740_031.EC1_EccPregColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC1_Dec() As Int64
            Get
                ' Same paired pattern as EC1_EccPreg: the plain getter passes False and the
                ' overload forwards the caller's flag to GetFieldlong.
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_DecColumn), dt740_031.EC1_DecColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC1_DecColumn), value, dt740_031.EC1_DecColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC1_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_DecColumn), dt740_031.EC1_DecColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC1_ValCiv() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_ValCivColumn), dt740_031.EC1_ValCivColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                ' Setters store the Int64 through SetField(Of Int64) exactly as given, with no
                ' sign or range check. This differs from the Calc_EC setter above.
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC1_ValCivColumn), value, dt740_031.EC1_ValCivColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC1_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_ValCivColumn), dt740_031.EC1_ValCivColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC1_ValFis() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_ValFisColumn), dt740_031.EC1_ValFisColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC1_ValFisColumn), value, dt740_031.EC1_ValFisColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC1_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_ValFisColumn), dt740_031.EC1_ValFisColumn.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' EC1 to EC3 each expose EccPreg, Dec, ValCiv, ValFis and EccResidua, each as a read-write
        ''' property paired with a bolNegative read.
        ''' </summary>
        Public Property EC1_EccResidua() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_EccResiduaColumn), dt740_031.EC1_EccResiduaColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC1_EccResiduaColumn), value, dt740_031.EC1_EccResiduaColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC1_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC1_EccResiduaColumn), dt740_031.EC1_EccResiduaColumn.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' EC2 properties differ from EC1 only in the column they pass. The column reference and
        ''' its ColumnName argument are given to the base helpers separately, so a copied property
        ''' must change both together or the value and the name will disagree.
        ''' </summary>
        Public Property EC2_EccPreg() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_EccPregColumn), dt740_031.EC2_EccPregColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC2_EccPregColumn), value, dt740_031.EC2_EccPregColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC2_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_EccPregColumn), dt740_031.EC2_EccPregColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC2_Dec() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_DecColumn), dt740_031.EC2_DecColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC2_DecColumn), value, dt740_031.EC2_DecColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC2_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_DecColumn), dt740_031.EC2_DecColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC2_ValCiv() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_ValCivColumn), dt740_031.EC2_ValCivColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC2_ValCivColumn), value, dt740_031.EC2_ValCivColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC2_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_ValCivColumn), dt740_031.EC2_ValCivColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC2_ValFis() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_ValFisColumn), dt740_031.EC2_ValFisColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC2_ValFisColumn), value, dt740_031.EC2_ValFisColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC2_ValFis(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_ValFisColumn), dt740_031.EC2_ValFisColumn.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' The bolNegative read of EC2_EccResidua is a separate member from this property. A change
        ''' to how this value is read must be made in both getters to keep the two reads consistent.
        ''' </summary>
        Public Property EC2_EccResidua() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_EccResiduaColumn), dt740_031.EC2_EccResiduaColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC2_EccResiduaColumn), value, dt740_031.EC2_EccResiduaColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC2_EccResidua(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC2_EccResiduaColumn), dt740_031.EC2_EccResiduaColumn.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' EC3 follows the same read and write path as EC1 and EC2. Each getter takes the cell
        ''' through Me.Item before GetFieldlong runs.
        ''' </summary>
        Public Property EC3_EccPreg() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_EccPregColumn), dt740_031.EC3_EccPregColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC3_EccPregColumn), value, dt740_031.EC3_EccPregColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC3_EccPreg(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_EccPregColumn), dt740_031.EC3_EccPregColumn.ColumnName, bolNegative))
            End Get
        End Property


        Public Property EC3_Dec() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_DecColumn), dt740_031.EC3_DecColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC3_DecColumn), value, dt740_031.EC3_DecColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property EC3_Dec(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_DecColumn), dt740_031.EC3_DecColumn.ColumnName, bolNegative))
            End Get
        End Property


        ''' <summary>
        ''' Reading any of these properties on a row whose state is Deleted throws
        ''' DeletedRowInaccessibleException from Me.Item before the base helper is reached.
        ''' </summary>
        Public Property EC3_ValCiv() As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_ValCivColumn), dt740_031.EC3_ValCivColumn.ColumnName, False))
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(dt740_031.EC3_ValCivColumn), value, dt740_031.EC3_ValCivColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' With bolNegative set to False this returns the same value as the plain EC3_ValCiv
        ''' getter, since both pass the same cell and column name to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property EC3_ValCiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return (Me.GetFieldlong(Of Object)(Me.Item(dt740_031.EC3_ValCivColumn), dt740_031.EC3_ValCivColumn.ColumnName, bolNegative))
            End Get
        End Property


    End Class

End Class

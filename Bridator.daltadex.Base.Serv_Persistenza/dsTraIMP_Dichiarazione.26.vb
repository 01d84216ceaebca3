' Exposes typed accessors on the nested row class of the dsTraIMP_Dichiarazione dataset, so
' callers read and write cells of the dtIMP_072 table through properties instead of raw column
' lookups. Each getter takes the row's current cell, fetched with the DataRow indexer for one of
' dtIMP_072's column objects, and passes it with that column's name to GetFieldlong or
' GetFieldString on DataRowBase. Each setter passes the cell, the new value and the name to
' SetField. Each Long field also has a read-only overload that forwards a Boolean to GetFieldlong.
' The members keep no state of their own and need no particular call order.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_072Row
        Inherits DataRowBase



        ''' <summary>
        ''' F97 is offered here only as a flagged read. The Boolean goes straight through as
        ''' GetFieldlong's third argument, and with no setter this member cannot change the cell.
        ''' </summary>
        Public ReadOnly Property F97(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item(column) is the standard DataRow indexer and returns this row's stored
                ' object for that column. ColumnName is passed alongside it, so both arguments
                ' must name the same column, or the base method would get one cell under another
                ' column's name.
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F97Column), Me.dtIMP_072.F97Column.ColumnName, bolNegative)
            End Get
        End Property



        ''' <summary>
        ''' First of four sibling Long fields, c1 to c4, each built the same way: a read/write
        ''' property without parameters, plus a same-named read-only overload taking bolNegative. VB
        ''' picks between them by their arguments, so row.F98_c1 uses this property and
        ''' row.F98_c1(True) uses the overload below.
        ''' </summary>
        Public Property F98_c1 As Long
            Get
                ' This is the two-argument form of GetFieldlong, with no flag. The overload below
                ' reads the same cell through the three-argument form.
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c1Column), Me.dtIMP_072.F98_c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The Long value reaches SetField unconverted, so any conversion to the column's
                ' storage type is left to SetField and the DataColumn.
                MyBase.SetField(Me.Item(Me.dtIMP_072.F98_c1Column), value, Me.dtIMP_072.F98_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as F98_c1, adding the caller's flag. For example, after row.F98_c1 =
        ''' 250, both row.F98_c1(False) and row.F98_c1(True) read the cell written by that setter;
        ''' what each flag yields is decided inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F98_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c1Column), Me.dtIMP_072.F98_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c2 repeats the c1 pattern against F98_c2Column. When copying a block to add a field,
        ''' change the indexer column and the ColumnName column together in the getter, setter and
        ''' flagged getter.
        ''' </summary>
        Public Property F98_c2 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c2Column), Me.dtIMP_072.F98_c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F98_c2Column), value, Me.dtIMP_072.F98_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F98_c2 cell, mirroring the overload for c1.
        ''' </summary>
        Public ReadOnly Property F98_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c2Column), Me.dtIMP_072.F98_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c3 follows the same layout, bound to F98_c3Column in all three calls.
        ''' </summary>
        Public Property F98_c3 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c3Column), Me.dtIMP_072.F98_c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F98_c3Column), value, Me.dtIMP_072.F98_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F98_c3 cell. Passing False or True changes only the third argument
        ''' given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F98_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c3Column), Me.dtIMP_072.F98_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' c4 is the last of the four F98 Long fields and follows the same layout.
        ''' </summary>
        Public Property F98_c4 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c4Column), Me.dtIMP_072.F98_c4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F98_c4Column), value, Me.dtIMP_072.F98_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F98_c4 cell.
        ''' </summary>
        Public ReadOnly Property F98_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F98_c4Column), Me.dtIMP_072.F98_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Starts a repeated group of four String fields lettered A to D, each followed by a Long
        ''' field with the same letter, then an unlettered Long named F99. The String fields have no
        ''' flagged overload, so only Long values can be read with bolNegative.
        ''' </summary>
        Public Property F99CodA As String
            Get
                ' GetFieldString receives only the cell and the column name. What comes back for
                ' an empty or DBNull cell is decided there, not by this property.
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F99CodAColumn), Me.dtIMP_072.F99CodAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99CodAColumn), value, Me.dtIMP_072.F99CodAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long partner of F99CodA. The getter, the setter and the flagged getter all address
        ''' F99ImpAColumn, so the letter must match in every call when editing.
        ''' </summary>
        Public Property F99ImpA As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpAColumn), Me.dtIMP_072.F99ImpAColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99ImpAColumn), value, Me.dtIMP_072.F99ImpAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F99ImpA cell. The String partner F99CodA has no such overload.
        ''' </summary>
        Public ReadOnly Property F99ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpAColumn), Me.dtIMP_072.F99ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second pair of the F99 group, bound to the B columns.
        ''' </summary>
        Public Property F99CodB As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F99CodBColumn), Me.dtIMP_072.F99CodBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99CodBColumn), value, Me.dtIMP_072.F99CodBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long partner of F99CodB, read and written through F99ImpBColumn.
        ''' </summary>
        Public Property F99ImpB As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpBColumn), Me.dtIMP_072.F99ImpBColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99ImpBColumn), value, Me.dtIMP_072.F99ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpBColumn), Me.dtIMP_072.F99ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third pair of the F99 group, bound to the C columns.
        ''' </summary>
        Public Property F99CodC As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F99CodCColumn), Me.dtIMP_072.F99CodCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99CodCColumn), value, Me.dtIMP_072.F99CodCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long partner of F99CodC. Writing here leaves F99CodC and every other cell untouched,
        ''' because each setter addresses only its own column.
        ''' </summary>
        Public Property F99ImpC As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpCColumn), Me.dtIMP_072.F99ImpCColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99ImpCColumn), value, Me.dtIMP_072.F99ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpCColumn), Me.dtIMP_072.F99ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fourth and last lettered pair of the F99 group.
        ''' </summary>
        Public Property F99CodD As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F99CodDColumn), Me.dtIMP_072.F99CodDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99CodDColumn), value, Me.dtIMP_072.F99CodDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long partner of F99CodD, using the same three-call pattern as the other amounts.
        ''' </summary>
        Public Property F99ImpD As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpDColumn), Me.dtIMP_072.F99ImpDColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99ImpDColumn), value, Me.dtIMP_072.F99ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99ImpDColumn), Me.dtIMP_072.F99ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F99 closes the group and has its own column. No member here derives it from the lettered
        ''' fields, so it is read and written like any other cell and changes only when something
        ''' sets it.
        ''' </summary>
        Public Property F99 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99Column), Me.dtIMP_072.F99Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F99Column), value, Me.dtIMP_072.F99Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F99 cell.
        ''' </summary>
        Public ReadOnly Property F99(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F99Column), Me.dtIMP_072.F99Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F100 repeats the F99 layout: String fields CodA to CodD, each paired with a Long field
        ''' ImpA to ImpD, then an unlettered F100. All are mapped to dtIMP_072 columns carrying the
        ''' F100 prefix.
        ''' </summary>
        Public Property F100CodA As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F100CodAColumn), Me.dtIMP_072.F100CodAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100CodAColumn), value, Me.dtIMP_072.F100CodAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long partner of F100CodA, bound to F100ImpAColumn in the getter, setter and flagged
        ''' getter.
        ''' </summary>
        Public Property F100ImpA As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpAColumn), Me.dtIMP_072.F100ImpAColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100ImpAColumn), value, Me.dtIMP_072.F100ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpAColumn), Me.dtIMP_072.F100ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B pair of the F100 group.
        ''' </summary>
        Public Property F100CodB As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F100CodBColumn), Me.dtIMP_072.F100CodBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100CodBColumn), value, Me.dtIMP_072.F100CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpB As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpBColumn), Me.dtIMP_072.F100ImpBColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100ImpBColumn), value, Me.dtIMP_072.F100ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpBColumn), Me.dtIMP_072.F100ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C pair of the F100 group.
        ''' </summary>
        Public Property F100CodC As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F100CodCColumn), Me.dtIMP_072.F100CodCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100CodCColumn), value, Me.dtIMP_072.F100CodCColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpC As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpCColumn), Me.dtIMP_072.F100ImpCColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100ImpCColumn), value, Me.dtIMP_072.F100ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpCColumn), Me.dtIMP_072.F100ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D pair of the F100 group, the last lettered pair before the unlettered F100.
        ''' </summary>
        Public Property F100CodD As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F100CodDColumn), Me.dtIMP_072.F100CodDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100CodDColumn), value, Me.dtIMP_072.F100CodDColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpD As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpDColumn), Me.dtIMP_072.F100ImpDColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100ImpDColumn), value, Me.dtIMP_072.F100ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100ImpDColumn), Me.dtIMP_072.F100ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlettered F100 field with its own column. Like F99, nothing here ties its value to the
        ''' lettered amounts.
        ''' </summary>
        Public Property F100 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100Column), Me.dtIMP_072.F100Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F100Column), value, Me.dtIMP_072.F100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F100Column), Me.dtIMP_072.F100Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F101 stands alone, with no lettered pairs: only the plain read/write property and the
        ''' flagged read.
        ''' </summary>
        Public Property F101 As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F101Column), Me.dtIMP_072.F101Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F101Column), value, Me.dtIMP_072.F101Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F101 cell.
        ''' </summary>
        Public ReadOnly Property F101(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F101Column), Me.dtIMP_072.F101Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' F102 starts the same lettered layout as F99 and F100. These bodies differ from the ones
        ''' above only by a trailing blank line, which has no effect.
        ''' </summary>
        Public Property F102CodA As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F102CodAColumn), Me.dtIMP_072.F102CodAColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F102CodAColumn), value, Me.dtIMP_072.F102CodAColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Long partner of F102CodA, bound to F102ImpAColumn.
        ''' </summary>
        Public Property F102ImpA As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F102ImpAColumn), Me.dtIMP_072.F102ImpAColumn.ColumnName)

            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F102ImpAColumn), value, Me.dtIMP_072.F102ImpAColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the F102ImpA cell.
        ''' </summary>
        Public ReadOnly Property F102ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dtIMP_072.F102ImpAColumn), Me.dtIMP_072.F102ImpAColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' F102CodB is the last member of the class here. Like the other String fields, it has only
        ''' the plain read/write form and no flagged overload.
        ''' </summary>
        Public Property F102CodB As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dtIMP_072.F102CodBColumn), Me.dtIMP_072.F102CodBColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dtIMP_072.F102CodBColumn), value, Me.dtIMP_072.F102CodBColumn.ColumnName)

            End Set
        End Property

    End Class


End Class

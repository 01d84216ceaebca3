' Adds typed accessors to the row class of a data set, so callers read and write the columns of
' table dt740_055 as Long, Short or String values instead of raw objects. Each getter fetches the
' raw cell through the row indexer, using the column object held by dt740_055, and hands it with
' the column name to a GetField helper inherited from DataRowBase. Each setter passes the cell,
' the new value and the column name to SetField. Most Long columns come in pairs: a read/write
' property and a read-only overload whose Boolean is forwarded as a third argument to
' GetFieldlong. The one Short column checks the value against an allowed set before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_055
    Inherits DataSetBase
    Partial Public Class _740_055Row
        Inherits DataRowBase
#Region " Columns "
#Region " N1RedMin_Ires "
        ''' <summary>
        ''' Only the flagged read-only form is declared for this column, with no plain read/write
        ''' property beside it, so this block offers no way to assign it.
        ''' </summary>
        Public ReadOnly Property N1RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The raw cell goes straight to GetFieldlong with bolNegative; how a null or
                ' DBNull cell becomes a Long is decided entirely by that helper, not here.
                Return GetFieldlong(Me.Item(dt740_055.N1RedMin_IresColumn), dt740_055.N1RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N1_Acc "
        ''' <summary>
        ''' The getter calls the two-argument form of GetFieldlong, so it never passes a sign flag;
        ''' callers that need the flagged reading must use the overload below.
        ''' </summary>
        Public Property N1_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N1_AccColumn), dt740_055.N1_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The value is written with no range or sign check in this property; any
                ' validation or change tracking rests with SetField.
                SetField(Me.Item(dt740_055.N1_AccColumn), value, dt740_055.N1_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells this overload from the read/write property by argument count alone, so N1_Acc()
        ''' reads plainly, N1_Acc(True) or N1_Acc(False) reads flagged, and only the parameterless
        ''' form can be assigned.
        ''' </summary>
        Public ReadOnly Property N1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell and column name as the plain getter; the only difference is the
                ' forwarded bolNegative.
                Return GetFieldlong(Me.Item(dt740_055.N1_AccColumn), dt740_055.N1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N2DedAb_Acc "
        ''' <summary>
        ''' Each region repeats one pattern: the column object from dt740_055 is used twice, once to
        ''' index the cell and once for its ColumnName, so renaming a column only needs the column
        ''' object kept in step.
        ''' </summary>
        Public Property N2DedAb_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N2DedAb_AccColumn), dt740_055.N2DedAb_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N2DedAb_AccColumn), value, dt740_055.N2DedAb_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2DedAb_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N2DedAb_AccColumn), dt740_055.N2DedAb_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N3_Acc "
        ''' <summary>
        ''' Read/write accessor pair following the N1_Acc pattern; nothing ties this column to its
        ''' neighbours.
        ''' </summary>
        Public Property N3_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N3_AccColumn), dt740_055.N3_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N3_AccColumn), value, dt740_055.N3_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N3_AccColumn), dt740_055.N3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N4_Acc "
        ''' <summary>
        ''' Read/write accessor pair; the setter stores the Long unchanged, so negative values reach
        ''' SetField as given.
        ''' </summary>
        Public Property N4_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N4_AccColumn), dt740_055.N4_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N4_AccColumn), value, dt740_055.N4_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N4_AccColumn), dt740_055.N4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N5_L_Comp_Acc "
        ''' <summary>
        ''' N5_L_Comp_Acc, N5_L_Ord_Acc and N5_Acc are three independent columns: no property here
        ''' derives N5_Acc from the other two, so setting one leaves the others as they were.
        ''' </summary>
        Public Property N5_L_Comp_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_L_Comp_AccColumn), dt740_055.N5_L_Comp_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N5_L_Comp_AccColumn), value, dt740_055.N5_L_Comp_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_L_Comp_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_L_Comp_AccColumn), dt740_055.N5_L_Comp_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N5_L_Ord_Acc "
        ''' <summary>
        ''' Second of the three N5 columns; same pair of accessors as N5_L_Comp_Acc.
        ''' </summary>
        Public Property N5_L_Ord_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_L_Ord_AccColumn), dt740_055.N5_L_Ord_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N5_L_Ord_AccColumn), value, dt740_055.N5_L_Ord_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_L_Ord_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_L_Ord_AccColumn), dt740_055.N5_L_Ord_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N5_Acc "
        ''' <summary>
        ''' Standalone column despite the N5 prefix; its setter does not read or update
        ''' N5_L_Comp_Acc or N5_L_Ord_Acc.
        ''' </summary>
        Public Property N5_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_AccColumn), dt740_055.N5_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N5_AccColumn), value, dt740_055.N5_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N5_AccColumn), dt740_055.N5_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " Calc_Detr_Ires "
        ''' <summary>
        ''' The only Short column, read through GetFieldShort, and the only one whose setter
        ''' validates its input; it has no Boolean overload.
        ''' </summary>
        Public Property Calc_Detr_Ires() As Short
            Get
                Return GetFieldShort(Me.Item(dt740_055.Calc_Detr_IresColumn), dt740_055.Calc_Detr_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts only values whose text occurs inside "0|1", which for a Short means
                ' exactly 0 or 1. For example 1 gives "1", found, and is stored; 2 gives "2", not
                ' found; -1 gives "-1", not found. The bar can never match, since a Short's text
                ' never contains one.
                If Not ("0|1".Contains(value.ToString())) Then
                    ' A rejected value only shows a modal message box (in Italian) naming the
                    ' value and the column, and waits for the user to close it; no exception is
                    ' thrown and SetField is not called, so the row keeps its previous value and
                    ' the caller gets no signal that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Detr_Ires della tabella 740_055", value.ToString()))
                Else
                    ' Reached only for 0 or 1, so this property never writes any other value into
                    ' the column.
                    SetField(Me.Item(dt740_055.Calc_Detr_IresColumn), value, dt740_055.Calc_Detr_IresColumn.ColumnName)
                End If
            End Set
        End Property
#End Region
#Region " N6c1_Ires "
        ''' <summary>
        ''' The N6 and N7 columns return to the plain Long pattern: unchecked setter plus flagged
        ''' read-only overload.
        ''' </summary>
        Public Property N6c1_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c1_IresColumn), dt740_055.N6c1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N6c1_IresColumn), value, dt740_055.N6c1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c1_IresColumn), dt740_055.N6c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N6c2_Ires "
        ''' <summary>
        ''' Independent of N6c1_Ires; nothing in this class sums or compares the N6 columns.
        ''' </summary>
        Public Property N6c2_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c2_IresColumn), dt740_055.N6c2_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N6c2_IresColumn), value, dt740_055.N6c2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c2_IresColumn), dt740_055.N6c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N6c4_Ires "
        ''' <summary>
        ''' Same accessor pair; the setter forwards the value to SetField with no bounds applied.
        ''' </summary>
        Public Property N6c4_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c4_IresColumn), dt740_055.N6c4_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N6c4_IresColumn), value, dt740_055.N6c4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6c4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N6c4_IresColumn), dt740_055.N6c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N7c1_Ires "
        ''' <summary>
        ''' First of the N7 columns; its flagged overload behaves like every other Long one,
        ''' differing from the plain getter only in the forwarded Boolean.
        ''' </summary>
        Public Property N7c1_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c1_IresColumn), dt740_055.N7c1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N7c1_IresColumn), value, dt740_055.N7c1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c1_IresColumn), dt740_055.N7c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N7c2_Ires "
        Public Property N7c2_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c2_IresColumn), dt740_055.N7c2_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N7c2_IresColumn), value, dt740_055.N7c2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flagged form; it cannot be assigned, since VB property overloads with
        ''' parameters here declare only a Get.
        ''' </summary>
        Public ReadOnly Property N7c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c2_IresColumn), dt740_055.N7c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N7c3_Ires "
        ''' <summary>
        ''' String column among Long neighbours: read through GetFieldString and declared without
        ''' any Boolean overload.
        ''' </summary>
        Public Property N7c3_Ires() As String
            Get
                Return GetFieldString(Me.Item(dt740_055.N7c3_IresColumn), dt740_055.N7c3_IresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Same SetField call as the Long setters, now with a String; how Nothing is stored
                ' is decided inside SetField.
                SetField(Me.Item(dt740_055.N7c3_IresColumn), value, dt740_055.N7c3_IresColumn.ColumnName)
            End Set
        End Property
#End Region
#Region " N7c4_Ires "
        ''' <summary>
        ''' Long again after the string column, with the usual plain and flagged accessors.
        ''' </summary>
        Public Property N7c4_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c4_IresColumn), dt740_055.N7c4_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N7c4_IresColumn), value, dt740_055.N7c4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7c4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N7c4_IresColumn), dt740_055.N7c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N8_Ires "
        ''' <summary>
        ''' Accessor pair for N8_Ires; the setter does not touch the N6 or N7 columns.
        ''' </summary>
        Public Property N8_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N8_IresColumn), dt740_055.N8_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N8_IresColumn), value, dt740_055.N8_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N8_IresColumn), dt740_055.N8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N12c1_Ires "
        ''' <summary>
        ''' The N12 columns follow the same pattern; each reads and writes only its own cell.
        ''' </summary>
        Public Property N12c1_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c1_IresColumn), dt740_055.N12c1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N12c1_IresColumn), value, dt740_055.N12c1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N12c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c1_IresColumn), dt740_055.N12c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N12c2_Ires "
        Public Property N12c2_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c2_IresColumn), dt740_055.N12c2_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N12c2_IresColumn), value, dt740_055.N12c2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of N12c2_Ires; passing False or True changes only the third argument to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property N12c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c2_IresColumn), dt740_055.N12c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N12c3_Ires "
        ''' <summary>
        ''' Last of the N12 columns; no check links its value to N12c1_Ires or N12c2_Ires.
        ''' </summary>
        Public Property N12c3_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c3_IresColumn), dt740_055.N12c3_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N12c3_IresColumn), value, dt740_055.N12c3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N12c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N12c3_IresColumn), dt740_055.N12c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N13c2_Acc "
        ''' <summary>
        ''' The N13 columns switch back to the Acc suffix but keep the same accessor shape.
        ''' </summary>
        Public Property N13c2_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c2_AccColumn), dt740_055.N13c2_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N13c2_AccColumn), value, dt740_055.N13c2_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N13c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c2_AccColumn), dt740_055.N13c2_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N13c3_Acc "
        Public Property N13c3_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c3_AccColumn), dt740_055.N13c3_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N13c3_AccColumn), value, dt740_055.N13c3_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read-only form of N13c3_Acc, built exactly like the other overloads.
        ''' </summary>
        Public ReadOnly Property N13c3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c3_AccColumn), dt740_055.N13c3_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N13c4_Acc "
        ''' <summary>
        ''' Plain and flagged accessors; the setter stores the value unchecked.
        ''' </summary>
        Public Property N13c4_Acc() As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c4_AccColumn), dt740_055.N13c4_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N13c4_AccColumn), value, dt740_055.N13c4_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N13c4_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt740_055.N13c4_AccColumn), dt740_055.N13c4_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region " N13c5_Acc "
        ''' <summary>
        ''' Final column of the row class, with a read/write property only: unlike the other N13
        ''' columns it declares no Boolean overload, so a flagged read has to call GetFieldlong
        ''' directly.
        ''' </summary>
        Public Property N13c5_Acc() As Long
            Get
                ' Two-argument GetFieldlong call, so conversion of an empty cell follows that
                ' helper's default path.
                Return GetFieldlong(Me.Item(dt740_055.N13c5_AccColumn), dt740_055.N13c5_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt740_055.N13c5_AccColumn), value, dt740_055.N13c5_AccColumn.ColumnName)
            End Set
        End Property
#End Region
#End Region
    End Class
End Class

' Gives typed access to the fields of one row of the 740_058 table, built on DataRowBase, so
' callers read and write columns as Long or Short values instead of through untyped indexers.
' Every accessor gets its column object from dt740_058 and passes the current cell content and the
' column's name to a base helper: GetFieldlong or GetFieldShort for reads, and SetField for
' writes. Each Long column appears twice: once as a read-write property, and once as a read-only
' overload that forwards a bolNegative flag to GetFieldlong. Only LM_Sogg and CalcSezRS check a
' value before writing it, and a rejected value shows a message box and leaves the row unchanged.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_058
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_058Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-write Long view of column LM47. It shares its name with the parameterised overload
        ''' below, so row.LM47 and row.LM47(False) always return the same result.
        ''' </summary>
        Public Property LM47 As Long
            Get
                ' Passes GetFieldlong three things: the raw cell read through the base indexer,
                ' the column name (which the helper can use to identify the field), and a fixed
                ' False for the flag.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM47Column), dt740_058.LM47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Hands SetField the old cell content, the new Long and the column name, so any
                ' comparison or change tracking happens inside the base class rather than here.
                MyBase.SetField(MyBase.Item(dt740_058.LM47Column), value, dt740_058.LM47Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload for callers that need to choose the flag themselves. It has no
        ''' setter, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property LM47(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, and its effect is decided entirely
                ' by that helper.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM47Column), dt740_058.LM47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM48 follows the same pattern as LM47: a parameterless read-write form that fixes the
        ''' flag at False.
        ''' </summary>
        Public Property LM48 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM48Column), dt740_058.LM48Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM48Column), value, dt740_058.LM48Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-taking read-only twin of LM48. Renaming or retyping the column means keeping both
        ''' forms in step.
        ''' </summary>
        Public ReadOnly Property LM48(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM48Column), dt740_058.LM48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM49 uses the same getter, setter and overload layout, with every reference pointing at
        ''' LM49Column.
        ''' </summary>
        Public Property LM49 As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM49Column), dt740_058.LM49Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM49Column), value, dt740_058.LM49Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM49(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM49Column), dt740_058.LM49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ContrIVSPrec is stored as Long through the same helpers. No range or sign check is
        ''' applied before SetField.
        ''' </summary>
        Public Property ContrIVSPrec As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.ContrIVSPrecColumn), dt740_058.ContrIVSPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.ContrIVSPrecColumn), value, dt740_058.ContrIVSPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrIVSPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.ContrIVSPrecColumn), dt740_058.ContrIVSPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' QuoteCollNew and QuoteColl below are separate columns with identical accessor code, so a
        ''' change to one pair is not carried over to the other.
        ''' </summary>
        Public Property QuoteCollNew As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.QuoteCollNewColumn), dt740_058.QuoteCollNewColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.QuoteCollNewColumn), value, dt740_058.QuoteCollNewColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoteCollNew(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.QuoteCollNewColumn), dt740_058.QuoteCollNewColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' QuoteColl reads and writes only QuoteCollColumn. Keep it distinct from
        ''' QuoteCollNewColumn when editing.
        ''' </summary>
        Public Property QuoteColl As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.QuoteCollColumn), dt740_058.QuoteCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.QuoteCollColumn), value, dt740_058.QuoteCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoteColl(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.QuoteCollColumn), dt740_058.QuoteCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column whose setter accepts only 0, 1, 2 or 3. The getter has no flag, because
        ''' GetFieldShort is called without one.
        ''' </summary>
        Public Property LM_Sogg As Short
            Get
                ' Unlike the Long getters, no third argument is passed here, so there is no
                ' bolNegative variant for Short columns.
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.LM_SoggColumn), dt740_058.LM_SoggColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on value.ToString. The text of a Short never
                ' contains "|", so the only texts that can match are the single characters 0 to 3.
                ' For example, 2 gives "2", which is found, so the value is stored. 5 gives "5"
                ' and -1 gives "-1", neither of which appears, so both are rejected.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    ' The rejection is reported only through a modal message box, and the setter
                    ' then returns normally without throwing. A caller can detect the refusal only
                    ' by reading the property back, which still holds the old value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM_Sogg della tabella 740_058", value.ToString))
                Else
                    ' Reached only when the value passed the list check. This is the single path
                    ' by which LM_Sogg is changed through this property.
                    MyBase.SetField(MyBase.Item(dt740_058.LM_SoggColumn), value, dt740_058.LM_SoggColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Short column written without any check, unlike LM_Sogg, so any Short value is passed
        ''' straight to SetField.
        ''' </summary>
        Public Property LM_ArtComm_Calc As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.LM_ArtComm_CalcColumn), dt740_058.LM_ArtComm_CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_058.LM_ArtComm_CalcColumn), value, dt740_058.LM_ArtComm_CalcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long pair for LM_ArtComm. It is a separate column from LM_ArtComm_Calc above, which is a
        ''' Short with no flag overload.
        ''' </summary>
        Public Property LM_ArtComm As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_ArtCommColumn), dt740_058.LM_ArtCommColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM_ArtCommColumn), value, dt740_058.LM_ArtCommColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_ArtComm(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_ArtCommColumn), dt740_058.LM_ArtCommColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM_Profess_Calc, like LM_ArtComm_Calc, is a plain Short with no validation and no
        ''' overload.
        ''' </summary>
        Public Property LM_Profess_Calc As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.LM_Profess_CalcColumn), dt740_058.LM_Profess_CalcColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_058.LM_Profess_CalcColumn), value, dt740_058.LM_Profess_CalcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long pair for LM_Profess, built the same way as LM_ArtComm.
        ''' </summary>
        Public Property LM_Profess As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_ProfessColumn), dt740_058.LM_ProfessColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM_ProfessColumn), value, dt740_058.LM_ProfessColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_Profess(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_ProfessColumn), dt740_058.LM_ProfessColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM_CassaPrev uses the same Long pattern. The default getter fixes the flag at False.
        ''' </summary>
        Public Property LM_CassaPrev As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_CassaPrevColumn), dt740_058.LM_CassaPrevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM_CassaPrevColumn), value, dt740_058.LM_CassaPrevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM_CassaPrev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM_CassaPrevColumn), dt740_058.LM_CassaPrevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short column restricted to 0 or 1, checked in the same way as LM_Sogg.
        ''' </summary>
        Public Property CalcSezRS As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.CalcSezRSColumn), dt740_058.CalcSezRSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed list "0|1" admits exactly 0 and 1. For example, 1 is stored, while 2
                ' gives "2", which is not found, so it triggers the message box.
                If Not "0|1".Contains(value.ToString) Then
                    ' As with LM_Sogg, the message names the rejected value, the column and the
                    ' table. No exception is raised, and the cell keeps its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcSezRS della tabella 740_058", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_058.CalcSezRSColumn), value, dt740_058.CalcSezRSColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NumModUti is a Short count written without a range check, so negative or large values
        ''' reach SetField unchanged.
        ''' </summary>
        Public Property NumModUti As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.NumModUtiColumn), dt740_058.NumModUtiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_058.NumModUtiColumn), value, dt740_058.NumModUtiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' TotUtiDistr is the first of four Tot Long columns that share the same read-write and
        ''' flag-overload layout.
        ''' </summary>
        Public Property TotUtiDistr As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotUtiDistrColumn), dt740_058.TotUtiDistrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.TotUtiDistrColumn), value, dt740_058.TotUtiDistrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotUtiDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotUtiDistrColumn), dt740_058.TotUtiDistrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotCreImpRedd is stored and read through the same GetFieldlong and SetField calls as
        ''' TotUtiDistr.
        ''' </summary>
        Public Property TotCreImpRedd As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotCreImpReddColumn), dt740_058.TotCreImpReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.TotCreImpReddColumn), value, dt740_058.TotCreImpReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreImpRedd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotCreImpReddColumn), dt740_058.TotCreImpReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotCreImpUtDis has the same shape. Only the column it points at differs.
        ''' </summary>
        Public Property TotCreImpUtDis As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotCreImpUtDisColumn), dt740_058.TotCreImpUtDisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.TotCreImpUtDisColumn), value, dt740_058.TotCreImpUtDisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreImpUtDis(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotCreImpUtDisColumn), dt740_058.TotCreImpUtDisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotAccCeduto is the last of the Tot group, with a parameterless form fixing the flag at
        ''' False.
        ''' </summary>
        Public Property TotAccCeduto As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotAccCedutoColumn), dt740_058.TotAccCedutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.TotAccCedutoColumn), value, dt740_058.TotAccCedutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccCeduto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.TotAccCedutoColumn), dt740_058.TotAccCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumS23 is a Short with no list check, unlike LM_Sogg and CalcSezRS.
        ''' </summary>
        Public Property NumS23 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_058.NumS23Column), dt740_058.NumS23Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(dt740_058.NumS23Column), value, dt740_058.NumS23Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LM08_Ires is the first of five columns ending in _Ires, each of which is a Long with a
        ''' flag overload.
        ''' </summary>
        Public Property LM08_Ires As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM08_IresColumn), dt740_058.LM08_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM08_IresColumn), value, dt740_058.LM08_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM08_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM08_IresColumn), dt740_058.LM08_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM9c1_Ires, LM9c2_Ires and LM9c3_Ires are three separate columns whose code differs only
        ''' in the column referenced.
        ''' </summary>
        Public Property LM9c1_Ires As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c1_IresColumn), dt740_058.LM9c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM9c1_IresColumn), value, dt740_058.LM9c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM9c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c1_IresColumn), dt740_058.LM9c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM9c2_Ires reads and writes only LM9c2_IresColumn. Copy-pasted edits here must not point
        ''' at a sibling column.
        ''' </summary>
        Public Property LM9c2_Ires As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c2_IresColumn), dt740_058.LM9c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM9c2_IresColumn), value, dt740_058.LM9c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM9c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c2_IresColumn), dt740_058.LM9c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM9c3_Ires completes the LM9 group with the same getter and setter calls.
        ''' </summary>
        Public Property LM9c3_Ires As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c3_IresColumn), dt740_058.LM9c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM9c3_IresColumn), value, dt740_058.LM9c3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LM9c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM9c3_IresColumn), dt740_058.LM9c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LM10_Ires is the final Long pair of the row class.
        ''' </summary>
        Public Property LM10_Ires As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM10_IresColumn), dt740_058.LM10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_058.LM10_IresColumn), value, dt740_058.LM10_IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flag overload for LM10_Ires. As with every other overload, it forwards
        ''' bolNegative to GetFieldlong and offers no setter.
        ''' </summary>
        Public ReadOnly Property LM10_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_058.LM10_IresColumn), dt740_058.LM10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

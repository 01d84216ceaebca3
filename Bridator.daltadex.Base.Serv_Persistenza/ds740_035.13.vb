' Extends the typed row of the ds740_035 data set with strongly typed properties, each bound to
' one column of the row's table through that table's column objects. Every getter hands the row's
' current cell value and the column name to a DataRowBase helper picked by the property type
' (string, short or long). Every setter hands the current cell, the new value and the column name
' to SetField, so all reads and writes go through the base class. Long columns mostly come in
' pairs: a read-write property whose getter passes False as the helper's third argument, and a
' read-only overload that forwards the caller's bolNegative flag unchanged. Option Strict Off lets
' callers assign wider numeric values to the Short properties without a cast, with the range
' checked only at run time.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Partial"

    Partial Public Class _740_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Custom"

    ''' <summary>
    ''' Read-write form of the column; its getter fixes the third GetFieldlong argument at False, so
    ''' reading it gives the same result as the overload below called with bolNegative set to False.
    ''' </summary>
    Public Property ImpAiutoSpet() As Long
        Get
            ' Me(column) reads the raw cell through the row's default indexer, and ColumnName
            ' comes from the same column object, so the value and the name passed to the helper
            ' always refer to the same column.
            Return GetFieldlong(Me(Me.dt740_035.ImpAiutoSpetColumn), Me.dt740_035.ImpAiutoSpetColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            ' The current cell value is passed first, then the new value and the column name, so
            ' SetField performs the write and the cell is never assigned directly here.
            SetField(Me(Me.dt740_035.ImpAiutoSpetColumn), Value, Me.dt740_035.ImpAiutoSpetColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Parameterized read-only overload: VB resolves row.ImpAiutoSpet(True) to this member and
    ''' row.ImpAiutoSpet to the read-write one, so the flag can be chosen only when reading, never
    ''' when writing.
    ''' </summary>
    Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
        Get
            ' Identical to the parameterless getter except that the caller's flag replaces the
            ' fixed False.
            Return GetFieldlong(Me(Me.dt740_035.ImpAiutoSpetColumn), Me.dt740_035.ImpAiutoSpetColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' String properties call GetFieldString with only the cell and the name; they take no flag and
    ''' have no overload.
    ''' </summary>
    Public Property AssImprUnica() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.AssImprUnicaColumn), Me.dt740_035.AssImprUnicaColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.AssImprUnicaColumn), Value, Me.dt740_035.AssImprUnicaColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Typed Short, so any value must fit from -32768 to 32767; with Option Strict Off a caller
    ''' assigning a Long of 40000 compiles but fails with an overflow at run time before SetField is
    ''' reached.
    ''' </summary>
    Public Property NumModRS402() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumModRS402Column), Me.dt740_035.NumModRS402Column.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumModRS402Column), Value, Me.dt740_035.NumModRS402Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' ParIva1 to ParIva6 are six independent string columns built the same way; nothing here links
    ''' them or keeps them in sync.
    ''' </summary>
    Public Property ParIva1() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva1Column), Me.dt740_035.ParIva1Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva1Column), Value, Me.dt740_035.ParIva1Column.ColumnName)
        End Set
    End Property
    Public Property ParIva2() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva2Column), Me.dt740_035.ParIva2Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva2Column), Value, Me.dt740_035.ParIva2Column.ColumnName)
        End Set
    End Property
    Public Property ParIva3() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva3Column), Me.dt740_035.ParIva3Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva3Column), Value, Me.dt740_035.ParIva3Column.ColumnName)
        End Set
    End Property
    Public Property ParIva4() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva4Column), Me.dt740_035.ParIva4Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva4Column), Value, Me.dt740_035.ParIva4Column.ColumnName)
        End Set
    End Property
    Public Property ParIva5() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva5Column), Me.dt740_035.ParIva5Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva5Column), Value, Me.dt740_035.ParIva5Column.ColumnName)
        End Set
    End Property
    Public Property ParIva6() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.ParIva6Column), Me.dt740_035.ParIva6Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.ParIva6Column), Value, Me.dt740_035.ParIva6Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Another plain string column with the same get and set pattern as the ones above.
    ''' </summary>
    Public Property AccSoggIsa() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.AccSoggIsaColumn), Me.dt740_035.AccSoggIsaColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.AccSoggIsaColumn), Value, Me.dt740_035.AccSoggIsaColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' TotImpSpetUlt, TotImpSpetUlt_4, TotImpSpetUlt_5 and TotImpSpetUlt_No4_5 are four separate
    ''' columns; no property derives one from the others, so changing a part leaves the total as it
    ''' was unless a caller updates it too.
    ''' </summary>
    Public Property TotImpSpetUlt() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUltColumn), Me.dt740_035.TotImpSpetUltColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.TotImpSpetUltColumn), Value, Me.dt740_035.TotImpSpetUltColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Flag-forwarding overload for TotImpSpetUlt, following the same pattern as the ImpAiutoSpet
    ''' pair.
    ''' </summary>
    Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUltColumn), Me.dt740_035.TotImpSpetUltColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' The read-write getter again fixes the flag at False; use the overload below to pass a
    ''' different one.
    ''' </summary>
    Public Property TotImpSpetUlt_4() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_4Column), Me.dt740_035.TotImpSpetUlt_4Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.TotImpSpetUlt_4Column), Value, Me.dt740_035.TotImpSpetUlt_4Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property TotImpSpetUlt_4(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_4Column), Me.dt740_035.TotImpSpetUlt_4Column.ColumnName, bolNegative)
        End Get
    End Property
    Public Property TotImpSpetUlt_5() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_5Column), Me.dt740_035.TotImpSpetUlt_5Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.TotImpSpetUlt_5Column), Value, Me.dt740_035.TotImpSpetUlt_5Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property TotImpSpetUlt_5(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_5Column), Me.dt740_035.TotImpSpetUlt_5Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Same pair structure as the three columns above, with its own column object for both the cell
    ''' and the name.
    ''' </summary>
    Public Property TotImpSpetUlt_No4_5() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_No4_5Column), Me.dt740_035.TotImpSpetUlt_No4_5Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.TotImpSpetUlt_No4_5Column), Value, Me.dt740_035.TotImpSpetUlt_No4_5Column.ColumnName)
        End Set
    End Property
    Public ReadOnly Property TotImpSpetUlt_No4_5(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.TotImpSpetUlt_No4_5Column), Me.dt740_035.TotImpSpetUlt_No4_5Column.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' NumRighiProg, NumRighi1Ult and NumRighi1UltUnica are three independent Short columns, each
    ''' limited to the Short range.
    ''' </summary>
    Public Property NumRighiProg() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumRighiProgColumn), Me.dt740_035.NumRighiProgColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumRighiProgColumn), Value, Me.dt740_035.NumRighiProgColumn.ColumnName)
        End Set
    End Property
    Public Property NumRighi1Ult() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumRighi1UltColumn), Me.dt740_035.NumRighi1UltColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumRighi1UltColumn), Value, Me.dt740_035.NumRighi1UltColumn.ColumnName)
        End Set
    End Property
    Public Property NumRighi1UltUnica() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumRighi1UltUnicaColumn), Me.dt740_035.NumRighi1UltUnicaColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumRighi1UltUnicaColumn), Value, Me.dt740_035.NumRighi1UltUnicaColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' String column read and written through the same helpers as the other string properties.
    ''' </summary>
    Public Property S490() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.S490Column), Me.dt740_035.S490Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.S490Column), Value, Me.dt740_035.S490Column.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Short column; both accessors go through the NumModMeccFront column object.
    ''' </summary>
    Public Property NumModMeccFront() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumModMeccFrontColumn), Me.dt740_035.NumModMeccFrontColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumModMeccFrontColumn), Value, Me.dt740_035.NumModMeccFrontColumn.ColumnName)
        End Set
    End Property
    Public Property NumRighiMeccFront() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumRighiMeccFrontColumn), Me.dt740_035.NumRighiMeccFrontColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumRighiMeccFrontColumn), Value, Me.dt740_035.NumRighiMeccFrontColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Short column with the same range limit as the other Short properties.
    ''' </summary>
    Public Property NumModPatentBox() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumModPatentBoxColumn), Me.dt740_035.NumModPatentBoxColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumModPatentBoxColumn), Value, Me.dt740_035.NumModPatentBoxColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' String column; the getter returns whatever GetFieldString yields for the current cell.
    ''' </summary>
    Public Property CodCom() As String
        Get
            Return GetFieldString(Me(Me.dt740_035.CodComColumn), Me.dt740_035.CodComColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(Me.dt740_035.CodComColumn), Value, Me.dt740_035.CodComColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Although it sits beside Long amounts, this column is exposed as Short, so values beyond
    ''' 32767 cannot be stored through this property.
    ''' </summary>
    Public Property ImpDaPDS() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.ImpDaPDSColumn), Me.dt740_035.ImpDaPDSColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.ImpDaPDSColumn), Value, Me.dt740_035.ImpDaPDSColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' S493_Totale, S493_ReddAttr and S493_ReddAgev are three Long pairs on separate columns; the
    ''' total is stored, not computed from the other two here.
    ''' </summary>
    Public Property S493_Totale() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_TotaleColumn), Me.dt740_035.S493_TotaleColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.S493_TotaleColumn), Value, Me.dt740_035.S493_TotaleColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Read-only overload that passes bolNegative through to GetFieldlong for the S493_Totale
    ''' column.
    ''' </summary>
    Public ReadOnly Property S493_Totale(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_TotaleColumn), Me.dt740_035.S493_TotaleColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Read-write pair member; its getter passes False, like the other parameterless Long getters.
    ''' </summary>
    Public Property S493_ReddAttr() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_ReddAttrColumn), Me.dt740_035.S493_ReddAttrColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.S493_ReddAttrColumn), Value, Me.dt740_035.S493_ReddAttrColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property S493_ReddAttr(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_ReddAttrColumn), Me.dt740_035.S493_ReddAttrColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Same structure as S493_ReddAttr, bound to its own column.
    ''' </summary>
    Public Property S493_ReddAgev() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_ReddAgevColumn), Me.dt740_035.S493_ReddAgevColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.S493_ReddAgevColumn), Value, Me.dt740_035.S493_ReddAgevColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property S493_ReddAgev(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S493_ReddAgevColumn), Me.dt740_035.S493_ReddAgevColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Short column placed between the Long groups; it follows the Short pattern, not the Long one.
    ''' </summary>
    Public Property NumModRecAgev() As Short
        Get
            Return GetFieldShort(Me(Me.dt740_035.NumModRecAgevColumn), Me.dt740_035.NumModRecAgevColumn.ColumnName)
        End Get
        Set(ByVal Value As Short)
            SetField(Me(Me.dt740_035.NumModRecAgevColumn), Value, Me.dt740_035.NumModRecAgevColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Long pair for S494_Totale; the parameterless getter passes False and the overload below
    ''' forwards the caller's flag.
    ''' </summary>
    Public Property S494_Totale() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S494_TotaleColumn), Me.dt740_035.S494_TotaleColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.S494_TotaleColumn), Value, Me.dt740_035.S494_TotaleColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property S494_Totale(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S494_TotaleColumn), Me.dt740_035.S494_TotaleColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Long pair for S495_RecAtt, built the same way as the other pairs.
    ''' </summary>
    Public Property S495_RecAtt() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S495_RecAttColumn), Me.dt740_035.S495_RecAttColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(Me.dt740_035.S495_RecAttColumn), Value, Me.dt740_035.S495_RecAttColumn.ColumnName)
        End Set
    End Property
    Public ReadOnly Property S495_RecAtt(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S495_RecAttColumn), Me.dt740_035.S495_RecAttColumn.ColumnName, bolNegative)
        End Get
    End Property
    ''' <summary>
    ''' Unlike the other Long properties, S495_Totale has only this read-write form, so reads
    ''' through it always pass False and no member here accepts a bolNegative flag for this column.
    ''' </summary>
    Public Property S495_Totale() As Long
        Get
            Return GetFieldlong(Me(Me.dt740_035.S495_TotaleColumn), Me.dt740_035.S495_TotaleColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            ' Writes go through SetField with the current cell and column name, as in every other
            ' setter of this row.
            SetField(Me(Me.dt740_035.S495_TotaleColumn), Value, Me.dt740_035.S495_TotaleColumn.ColumnName)
        End Set
    End Property
#End Region

    End Class


#End Region

End Class

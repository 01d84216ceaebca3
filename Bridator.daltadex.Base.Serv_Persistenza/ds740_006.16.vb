' Exposes each column of one row of the dt740_006 table as a typed property, so callers read and
' write figures as Long or String instead of handling raw cell objects. Every getter hands the
' current cell and the column's name to a base row helper (GetFieldlong or GetFieldString), and
' every setter hands SetField the current cell, the new value and the name. Most Long columns
' appear twice: as a read/write property and as a read-only overload taking bolNegative. The
' parameterless getter is that same overload called with False. All accessors look up their column
' objects through the shared table reference dt740_006.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System
Imports System.Data
Imports Microsoft.VisualBasic


Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read/write view of BILANCI_PN_Iniz. Its getter always passes False for the flag, so a
        ''' caller who needs the bolNegative behaviour has to use the overload below.
        ''' </summary>
        Public Property BILANCI_PN_Iniz() As Long
            Get
                ' Reads the cell through the row's default indexer, keyed by the column object,
                ' then passes it with the column's name and a fixed False flag. Converting the
                ' stored object to Long, including what an empty cell yields, is left entirely to
                ' GetFieldlong. If dt740_006 is Nothing, member access on it throws before the
                ' helper is reached.
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_PN_InizColumn), Me.dt740_006.BILANCI_PN_InizColumn.ColumnName, False)
            End Get
            Set
                ' The current cell is passed together with the new value and the column name, so
                ' SetField sees the old and new values side by side. The actual store into the row
                ' happens inside that base helper, not here.
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_PN_InizColumn), value, Me.dt740_006.BILANCI_PN_InizColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks between the two same-named properties by their argument lists.
        ''' row.BILANCI_PN_Iniz(True) selects this overload. A plain assignment such as
        ''' row.BILANCI_PN_Iniz = 5 binds to the read/write form above, because this one is ReadOnly
        ''' and cannot be assigned.
        ''' </summary>
        Public ReadOnly Property BILANCI_PN_Iniz(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, so row.BILANCI_PN_Iniz(False) returns
                ' exactly what the parameterless getter returns.
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_PN_InizColumn), Me.dt740_006.BILANCI_PN_InizColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern for BILANCI_PN: a read/write property backed by BILANCI_PNColumn, paired
        ''' with a read-only overload that passes the caller's flag.
        ''' </summary>
        Public Property BILANCI_PN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_PNColumn), Me.dt740_006.BILANCI_PNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_PNColumn), value, Me.dt740_006.BILANCI_PNColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For every overload in this class, calling it with False is interchangeable with the
        ''' parameterless getter of the same name; only True changes what GetFieldlong is asked to
        ''' do.
        ''' </summary>
        Public ReadOnly Property BILANCI_PN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_PNColumn), Me.dt740_006.BILANCI_PNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_FdoRisc follows the same getter and setter shape. Only the column object and its
        ''' name differ, and both come from the same column, so they cannot disagree.
        ''' </summary>
        Public Property BILANCI_FdoRisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_FdoRiscColumn), Me.dt740_006.BILANCI_FdoRiscColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_FdoRiscColumn), value, Me.dt740_006.BILANCI_FdoRiscColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_FdoRisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_FdoRiscColumn), Me.dt740_006.BILANCI_FdoRiscColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_TFR reads and writes its own column only. Nothing in this class keeps it
        ''' consistent with any other field.
        ''' </summary>
        Public Property BILANCI_TFR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_TFRColumn), Me.dt740_006.BILANCI_TFRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_TFRColumn), value, Me.dt740_006.BILANCI_TFRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_TFR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_TFRColumn), Me.dt740_006.BILANCI_TFRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_DebEntro12 and BILANCI_DebOltre12 below are separate columns. Setting one leaves
        ''' the other as it is, so any relation between them has to be kept by the caller.
        ''' </summary>
        Public Property BILANCI_DebEntro12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebEntro12Column), Me.dt740_006.BILANCI_DebEntro12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_DebEntro12Column), value, Me.dt740_006.BILANCI_DebEntro12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_DebEntro12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebEntro12Column), Me.dt740_006.BILANCI_DebEntro12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BILANCI_DebOltre12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebOltre12Column), Me.dt740_006.BILANCI_DebOltre12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_DebOltre12Column), value, Me.dt740_006.BILANCI_DebOltre12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_DebOltre12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebOltre12Column), Me.dt740_006.BILANCI_DebOltre12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_DebFor accessor pair, built the same way as the other BILANCI_ columns.
        ''' </summary>
        Public Property BILANCI_DebFor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebForColumn), Me.dt740_006.BILANCI_DebForColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_DebForColumn), value, Me.dt740_006.BILANCI_DebForColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_DebFor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_DebForColumn), Me.dt740_006.BILANCI_DebForColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_AltriDeb accessor pair; its getter and setter go through BILANCI_AltriDebColumn
        ''' and that column's name.
        ''' </summary>
        Public Property BILANCI_AltriDeb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_AltriDebColumn), Me.dt740_006.BILANCI_AltriDebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_AltriDebColumn), value, Me.dt740_006.BILANCI_AltriDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_AltriDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_AltriDebColumn), Me.dt740_006.BILANCI_AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BILANCI_RatRiscPass accessor pair, the last of the BILANCI_ group.
        ''' </summary>
        Public Property BILANCI_RatRiscPass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_RatRiscPassColumn), Me.dt740_006.BILANCI_RatRiscPassColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.BILANCI_RatRiscPassColumn), value, Me.dt740_006.BILANCI_RatRiscPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_RatRiscPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.BILANCI_RatRiscPassColumn), Me.dt740_006.BILANCI_RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotPassivo is a stored column that is read back as it is, not computed here from the
        ''' BILANCI_ values. Writing it does not change them, and changing them does not refresh it.
        ''' </summary>
        Public Property TotPassivo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.TotPassivoColumn), Me.dt740_006.TotPassivoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.TotPassivoColumn), value, Me.dt740_006.TotPassivoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flag overload of TotPassivo; row.TotPassivo(False) equals row.TotPassivo.
        ''' </summary>
        Public ReadOnly Property TotPassivo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.TotPassivoColumn), Me.dt740_006.TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Quadratura is a String column with no flag overload. GetFieldString takes only the cell
        ''' and the column name, so there is no third argument to vary.
        ''' </summary>
        Public Property Quadratura() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.QuadraturaColumn), Me.dt740_006.QuadraturaColumn.ColumnName)
            End Get
            Set
                ' Uses the same three-argument SetField call as the Long setters; only the type
                ' argument changes to String.
                Me.SetField(Of String)(Me(Me.dt740_006.QuadraturaColumn), value, Me.dt740_006.QuadraturaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' F118_c1 accessor pair. Like every Long getter here, the parameterless form passes False.
        ''' </summary>
        Public Property F118_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c1Column), Me.dt740_006.F118_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F118_c1Column), value, Me.dt740_006.F118_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c1Column), Me.dt740_006.F118_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The _DaRV columns are distinct from F118_c1 and F118_c2. Writing one of a pair never
        ''' touches its partner through this class, so each must be set on its own.
        ''' </summary>
        Public Property F118_c1_DaRV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c1_DaRVColumn), Me.dt740_006.F118_c1_DaRVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F118_c1_DaRVColumn), value, Me.dt740_006.F118_c1_DaRVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c1_DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c1_DaRVColumn), Me.dt740_006.F118_c1_DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F118_c2 accessor pair, built like F118_c1.
        ''' </summary>
        Public Property F118_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c2Column), Me.dt740_006.F118_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F118_c2Column), value, Me.dt740_006.F118_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c2Column), Me.dt740_006.F118_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F118_c2_DaRV accessor pair, backed by its own column, separate from F118_c2.
        ''' </summary>
        Public Property F118_c2_DaRV() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c2_DaRVColumn), Me.dt740_006.F118_c2_DaRVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F118_c2_DaRVColumn), value, Me.dt740_006.F118_c2_DaRVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c2_DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F118_c2_DaRVColumn), Me.dt740_006.F118_c2_DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F120_NoCons and F120_c1 below each map one-to-one onto their own column object and name.
        ''' </summary>
        Public Property F120_NoCons() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F120_NoConsColumn), Me.dt740_006.F120_NoConsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F120_NoConsColumn), value, Me.dt740_006.F120_NoConsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_NoCons(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F120_NoConsColumn), Me.dt740_006.F120_NoConsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F120_c1Column), Me.dt740_006.F120_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F120_c1Column), value, Me.dt740_006.F120_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F120_c1Column), Me.dt740_006.F120_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F121_NoTras and F121_Tras below are independent columns; this class adds no rule linking
        ''' them.
        ''' </summary>
        Public Property F121_NoTras() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F121_NoTrasColumn), Me.dt740_006.F121_NoTrasColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F121_NoTrasColumn), value, Me.dt740_006.F121_NoTrasColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F121_NoTras(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F121_NoTrasColumn), Me.dt740_006.F121_NoTrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F121_Tras() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F121_TrasColumn), Me.dt740_006.F121_TrasColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.F121_TrasColumn), value, Me.dt740_006.F121_TrasColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F121_Tras(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.F121_TrasColumn), Me.dt740_006.F121_TrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' UnicoStp is the second String column. Like Quadratura, it has a single read/write
        ''' property that goes through GetFieldString and SetField(Of String).
        ''' </summary>
        Public Property UnicoStp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_006.UnicoStpColumn), Me.dt740_006.UnicoStpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_006.UnicoStpColumn), value, Me.dt740_006.UnicoStpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C10AltriCompNeg_PF accessor pair. Any sign handling depends only on the flag passed to
        ''' GetFieldlong, not on the column name.
        ''' </summary>
        Public Property C10AltriCompNeg_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.C10AltriCompNeg_PFColumn), Me.dt740_006.C10AltriCompNeg_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.C10AltriCompNeg_PFColumn), value, Me.dt740_006.C10AltriCompNeg_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C10AltriCompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.C10AltriCompNeg_PFColumn), Me.dt740_006.C10AltriCompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Dim_RidSommaAlgCoop accessor pair, following the same pattern as the columns above.
        ''' </summary>
        Public Property Dim_RidSommaAlgCoop() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.Dim_RidSommaAlgCoopColumn), Me.dt740_006.Dim_RidSommaAlgCoopColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_006.Dim_RidSommaAlgCoopColumn), value, Me.dt740_006.Dim_RidSommaAlgCoopColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Dim_RidSommaAlgCoop(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.Dim_RidSommaAlgCoopColumn), Me.dt740_006.Dim_RidSommaAlgCoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FabbStrumImp_c2 is declared here only in its read/write form; its getter passes False
        ''' like the others.
        ''' </summary>
        Public Property FabbStrumImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_006.FabbStrumImp_c2Column), Me.dt740_006.FabbStrumImp_c2Column.ColumnName, False)
            End Get
            Set
                ' Closes the row's accessors with the same SetField(Of Long) call: current cell,
                ' new value, column name.
                Me.SetField(Of Long)(Me(Me.dt740_006.FabbStrumImp_c2Column), value, Me.dt740_006.FabbStrumImp_c2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

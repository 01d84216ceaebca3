' Typed row accessors for the 740_642 table of the ds740_642 data set, exposing each column as a
' strongly typed property of the nested row class. Every getter reads the row's cell through
' Me(column) and converts it with GetFieldShort or GetFieldlong, passing the column name along.
' Every setter writes through SetField with the same cell-and-name pair. Long columns come in
' pairs: a read/write property that passes False as the last argument of GetFieldlong, and a
' read-only overload that forwards a caller-supplied bolNegative flag. The five Tipo setters
' accept only the single digits 0 to 9 before writing, while the other setters write without any
' check here.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_642
    Inherits DataSetBase
    
    Partial Public Class _740_642Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Short-valued column. The getter hands the raw cell and the column name to GetFieldShort,
        ''' so the handling of empty or null cells is decided by that method, not here.
        ''' </summary>
        Public Property L2DTipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L2DTipoColumn), Me.dt740_642.L2DTipoColumn.ColumnName)
            End Get
            Set
                ' Contains does a substring search on the pipe-separated list, and a Short's text
                ' holds only digits and an optional minus sign. Because each digit in the list is
                ' flanked by pipes, only single-digit values match. For example, 7 gives "7",
                ' which is found, so it is stored. 12 gives "12", which never occurs because 1 and
                ' 2 are separated by a pipe, and -3 gives "-3", which is also absent.
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString) = false) Then

                    ' The message names the offending value and the table, so the user can tell
                    ' which combo column rejected it. MsgBox blocks until OK is pressed before the
                    ' setter goes on.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2DTipo della tabella {1}", value.ToString, "740_642"), MsgBoxStyle.OkOnly)
                    ' Leaving here skips SetField, so the column keeps its previous value. The
                    ' caller gets no exception or return flag telling it the assignment was
                    ' dropped.
                    Return

                End If

                ' SetField receives the cell, the new value and the column name, mirroring the
                ' getter's arguments. The write goes through SetField rather than assigning
                ' Me(column) directly.
                Me.SetField(Me(Me.dt740_642.L2DTipoColumn), value, Me.dt740_642.L2DTipoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long column exposed twice. This form always passes False as the third GetFieldlong
        ''' argument, whereas the read-only overload lets the caller choose that flag. Both read the
        ''' same cell, so assigning here changes what both forms return.
        ''' </summary>
        Public Property L2DRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2DRedColumn), Me.dt740_642.L2DRedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2DRedColumn), value, Me.dt740_642.L2DRedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Has no setter, so writes to L2DRed go only through the parameterless property. Callers
        ''' pick bolNegative on each read, and what the flag changes is decided entirely inside
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property L2DRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2DRedColumn), Me.dt740_642.L2DRedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pairing as L2DRed: False by default through this property, with a read-only flag
        ''' overload reading the same L2DRitColumn cell.
        ''' </summary>
        Public Property L2DRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2DRitColumn), Me.dt740_642.L2DRitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2DRitColumn), value, Me.dt740_642.L2DRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2DRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2DRitColumn), Me.dt740_642.L2DRitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second of five Tipo columns (D, E, F, G, H) that share the identical 0-to-9 check. The
        ''' allowed list is a literal repeated in each setter, so changing it means editing every
        ''' one of them.
        ''' </summary>
        Public Property L2ETipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L2ETipoColumn), Me.dt740_642.L2ETipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString) = false) Then

                    ' The message hard-codes the column name L2ETipo. Copying this block for
                    ' another column therefore means editing both this literal and the column
                    ' references around it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ETipo della tabella {1}", value.ToString, "740_642"), MsgBoxStyle.OkOnly)
                    Return

                End If

                Me.SetField(Me(Me.dt740_642.L2ETipoColumn), value, Me.dt740_642.L2ETipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property L2ERed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2ERedColumn), Me.dt740_642.L2ERedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2ERedColumn), value, Me.dt740_642.L2ERedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2ERed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2ERedColumn), Me.dt740_642.L2ERedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2ERit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2ERitColumn), Me.dt740_642.L2ERitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2ERitColumn), value, Me.dt740_642.L2ERitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2ERit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2ERitColumn), Me.dt740_642.L2ERitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2FTipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L2FTipoColumn), Me.dt740_642.L2FTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString) = false) Then

                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2FTipo della tabella {1}", value.ToString, "740_642"), MsgBoxStyle.OkOnly)
                    ' Same early exit as for L2DTipo: a rejected value leaves L2FTipo unchanged
                    ' and is reported only through the message box.
                    Return

                End If

                Me.SetField(Me(Me.dt740_642.L2FTipoColumn), value, Me.dt740_642.L2FTipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property L2FRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2FRedColumn), Me.dt740_642.L2FRedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2FRedColumn), value, Me.dt740_642.L2FRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2FRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2FRedColumn), Me.dt740_642.L2FRedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2FRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2FRitColumn), Me.dt740_642.L2FRitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2FRitColumn), value, Me.dt740_642.L2FRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2FRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2FRitColumn), Me.dt740_642.L2FRitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2GTipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L2GTipoColumn), Me.dt740_642.L2GTipoColumn.ColumnName)
            End Get
            Set
                ' Boundary cases trace the same way. 0 passes because "0" opens the list, 9 passes
                ' because "9" closes it, and 10 fails because no "10" appears anywhere in the
                ' string.
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString) = false) Then

                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2GTipo della tabella {1}", value.ToString, "740_642"), MsgBoxStyle.OkOnly)
                    Return

                End If

                Me.SetField(Me(Me.dt740_642.L2GTipoColumn), value, Me.dt740_642.L2GTipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property L2GRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2GRedColumn), Me.dt740_642.L2GRedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2GRedColumn), value, Me.dt740_642.L2GRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2GRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2GRedColumn), Me.dt740_642.L2GRedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2GRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2GRitColumn), Me.dt740_642.L2GRitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2GRitColumn), value, Me.dt740_642.L2GRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2GRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2GRitColumn), Me.dt740_642.L2GRitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the checked Tipo columns. After the L2H group, the row switches to totals and
        ''' single fields that have no range checks.
        ''' </summary>
        Public Property L2HTipo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.L2HTipoColumn), Me.dt740_642.L2HTipoColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString) = false) Then

                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2HTipo della tabella {1}", value.ToString, "740_642"), MsgBoxStyle.OkOnly)
                    Return

                End If

                Me.SetField(Me(Me.dt740_642.L2HTipoColumn), value, Me.dt740_642.L2HTipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property L2HRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2HRedColumn), Me.dt740_642.L2HRedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2HRedColumn), value, Me.dt740_642.L2HRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2HRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2HRedColumn), Me.dt740_642.L2HRedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L2HRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2HRitColumn), Me.dt740_642.L2HRitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L2HRitColumn), value, Me.dt740_642.L2HRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2HRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L2HRitColumn), Me.dt740_642.L2HRitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the Tipo columns, this Short has no allowed-values check, so any Short reaches
        ''' SetField, including negatives and values above 9.
        ''' </summary>
        Public Property SoggContPrev() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.SoggContPrevColumn), Me.dt740_642.SoggContPrevColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.SoggContPrevColumn), value, Me.dt740_642.SoggContPrevColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The L3 totals have their own stored columns. Nothing in this row computes them from the
        ''' L2 Red and Rit figures, so nothing here keeps them consistent with those fields.
        ''' </summary>
        Public Property L3TotRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L3TotRedColumn), Me.dt740_642.L3TotRedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L3TotRedColumn), value, Me.dt740_642.L3TotRedColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flag variant of L3TotRed. It reads the same cell as the property above and
        ''' differs only in the bolNegative argument passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property L3TotRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L3TotRedColumn), Me.dt740_642.L3TotRedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L3TotRit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L3TotRitColumn), Me.dt740_642.L3TotRitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L3TotRitColumn), value, Me.dt740_642.L3TotRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L3TotRit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L3TotRitColumn), Me.dt740_642.L3TotRitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Another unchecked Short. The accessor depends on the table exposing NumMod_IBColumn with
        ''' exactly this spelling, underscore included.
        ''' </summary>
        Public Property NumMod_IB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_642.NumMod_IBColumn), Me.dt740_642.NumMod_IBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.NumMod_IBColumn), value, Me.dt740_642.NumMod_IBColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The L4 group has five Long columns, each with the same paired accessors: a False-flag
        ''' read/write property and a read-only flag overload. Adding a column means adding both
        ''' forms to keep the pairing uniform.
        ''' </summary>
        Public Property L4Red() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4RedColumn), Me.dt740_642.L4RedColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L4RedColumn), value, Me.dt740_642.L4RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L4Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4RedColumn), Me.dt740_642.L4RedColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads and writes L4CreFoComColumn through the same GetFieldlong and SetField path as the
        ''' other L4 columns. No relation to L4Red or L4Rit is enforced here.
        ''' </summary>
        Public Property L4CreFoCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4CreFoComColumn), Me.dt740_642.L4CreFoComColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L4CreFoComColumn), value, Me.dt740_642.L4CreFoComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L4CreFoCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4CreFoComColumn), Me.dt740_642.L4CreFoComColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property L4CreEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4CreEstColumn), Me.dt740_642.L4CreEstColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L4CreEstColumn), value, Me.dt740_642.L4CreEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L4CreEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4CreEstColumn), Me.dt740_642.L4CreEstColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' L4Rit is a separate column from the L2 Rit columns and from L3TotRit. Setting one never
        ''' updates the others.
        ''' </summary>
        Public Property L4Rit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4RitColumn), Me.dt740_642.L4RitColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L4RitColumn), value, Me.dt740_642.L4RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L4Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4RitColumn), Me.dt740_642.L4RitColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last accessor in this partial row class. As with the other Long columns, both L4Ecc
        ''' forms read one cell, so a value set here is what the flag overload also converts.
        ''' </summary>
        Public Property L4Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4EccColumn), Me.dt740_642.L4EccColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_642.L4EccColumn), value, Me.dt740_642.L4EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L4Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_642.L4EccColumn), Me.dt740_642.L4EccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
    End Class
    
End Class

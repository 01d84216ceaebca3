' Gives the typed row of ds740_045 one property per column of table 740_045, mapping each untyped
' cell to a String, Decimal, Short or Long value. Every getter copies the cell into ColVal,
' converts it with one of the DataRowBase GetField helpers, and writes ColVal back only when it no
' longer equals the cell. Every setter hands the current cell and the new value to SetField and
' then stores ColVal. Each Decimal and Long column also has a read-only overload that takes
' bolNegative and passes it to the helper where the plain getter passes False. N3_Sesso is the
' only setter that checks its value before storing it; it reports rejected values with a message
' box, and they never reach the row.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_045
    Inherits DataSetBase

    Partial Public Class _740_045Row
        Inherits DataRowBase

        ''' <summary>
        ''' The returned string comes entirely from GetFieldString, so what callers see for an empty
        ''' or null cell, and any trimming or formatting, is decided by that helper and not here.
        ''' </summary>
        Public Property N3_DatNas() As String
            Get
                ' ColVal keeps the cell as it was before conversion. The later test re-reads the
                ' cell and compares it with ColVal, so only a change left in ColVal after the
                ' helper call leads to a write.
                Dim ColVal As Object = Me(Me.dt740_045.N3_DatNasColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_DatNasColumn.ColumnName)
                ' The getter writes ColVal back into the column after GetFieldString has seen it,
                ' but only when ColVal no longer matches the cell. A plain read therefore leaves
                ' the row state alone and raises no ColumnChanging or ColumnChanged, so handlers
                ' of those events see writes, not reads. Every getter below follows the same
                ' read, convert, conditional write-back order.
                If Not Object.Equals(Me(Me.dt740_045.N3_DatNasColumn), ColVal) Then Me(Me.dt740_045.N3_DatNasColumn) = ColVal
                ' Only ColVal can be written back. fieldVal is returned and never stored, so a
                ' conversion applied to the returned string does not by itself change the cell.
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell content as well as Value, so the new content
                ' can depend on what the cell held before.
                Dim ColVal As Object = Me(Me.dt740_045.N3_DatNasColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_DatNasColumn.ColumnName)
                ' The column receives ColVal as it stands after SetField returns, not Value
                ' directly. This assignment runs on every call, unlike the guarded write-back in
                ' the getter.
                Me(Me.dt740_045.N3_DatNasColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' The getter is the same as for the other String columns and the list check lives only in
        ''' the setter, so a value put into the cell by any other route is returned as is, even if
        ''' it is outside the list.
        ''' </summary>
        Public Property N3_Sesso() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_SessoColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_SessoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_SessoColumn), ColVal) Then Me(Me.dt740_045.N3_SessoColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                ' The allowed entries are a single space (blank), M and F, separated by '|'. The
                ' test matches Value against each entry of that list as a whole string.
                ' Nothing and "" skip the test and are stored, so Nothing clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' Value is non-empty on this branch, so Value.ToString cannot meet Nothing.
                    ' The message box is modal, and afterwards the setter returns normally: the
                    ' cell keeps its previous content and the caller gets no exception or flag, so
                    ' it cannot tell a rejected value from a stored one. For example, "m" is
                    ' refused because Array.IndexOf compares case-sensitively, and " M" is refused
                    ' because it is not a whole entry.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N3_Sesso della tabella 740_045", Value.ToString))
                Else
                    ' Reached by "M" (index 1), "F" (index 2), " " (index 0), "" and Nothing. From
                    ' here the path is the same SetField sequence that every other setter uses.
                    Dim ColVal As Object = Me(Me.dt740_045.N3_SessoColumn)
                    Me.SetField(ColVal, Value, Me.dt740_045.N3_SessoColumn.ColumnName)
                    Me(Me.dt740_045.N3_SessoColumn) = ColVal
                End If
            End Set
        End Property


        ''' <summary>
        ''' N3_CodComR, N3_ComRes, N3_ProRes, N3_IndRes and N3_CapRes are independent columns with
        ''' identical code. Nothing here updates one when another is set, so callers must assign
        ''' each of them.
        ''' </summary>
        Public Property N3_CodComR() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_CodComRColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_CodComRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CodComRColumn), ColVal) Then Me(Me.dt740_045.N3_CodComRColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                ' Any string is accepted without checks, including "" and Nothing. Length or
                ' format limits, if there are any, are left to SetField and the column.
                Dim ColVal As Object = Me(Me.dt740_045.N3_CodComRColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_CodComRColumn.ColumnName)
                Me(Me.dt740_045.N3_CodComRColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' Same read, convert and guarded write-back path as N3_DatNas, applied to the N3_ComRes
        ''' column.
        ''' </summary>
        Public Property N3_ComRes() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ComResColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_ComResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ComResColumn), ColVal) Then Me(Me.dt740_045.N3_ComResColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ComResColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ComResColumn.ColumnName)
                Me(Me.dt740_045.N3_ComResColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' N3_ProRes follows the same unchecked String pattern. Unlike N3_Sesso, its setter never
        ''' shows a message, whatever the value.
        ''' </summary>
        Public Property N3_ProRes() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ProResColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_ProResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ProResColumn), ColVal) Then Me(Me.dt740_045.N3_ProResColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ProResColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ProResColumn.ColumnName)
                Me(Me.dt740_045.N3_ProResColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' Each call fetches the cell through Me.dt740_045.N3_IndResColumn and caches nothing in
        ''' the row object, so a read always reflects the current cell content.
        ''' </summary>
        Public Property N3_IndRes() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_IndResColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_IndResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_IndResColumn), ColVal) Then Me(Me.dt740_045.N3_IndResColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_IndResColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_IndResColumn.ColumnName)
                Me(Me.dt740_045.N3_IndResColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' N3_CapRes is held and returned as a String, so its text, leading zeros included, is
        ''' whatever GetFieldString returns; no numeric conversion is applied here.
        ''' </summary>
        Public Property N3_CapRes() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_CapResColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_CapResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CapResColumn), ColVal) Then Me(Me.dt740_045.N3_CapResColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_CapResColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_CapResColumn.ColumnName)
                Me(Me.dt740_045.N3_CapResColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' N3_CodComD through N3_CapDom repeat the N3_CodComR through N3_CapRes group on separate
        ''' columns. The two groups share nothing beyond the base helpers, so copying one group into
        ''' the other takes five separate assignments.
        ''' </summary>
        Public Property N3_CodComD() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_CodComDColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_CodComDColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CodComDColumn), ColVal) Then Me(Me.dt740_045.N3_CodComDColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_CodComDColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_CodComDColumn.ColumnName)
                Me(Me.dt740_045.N3_CodComDColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' Assigning Nothing to N3_ComDom passes Nothing unchanged to SetField; what ends up in the
        ''' cell is whatever SetField makes of it.
        ''' </summary>
        Public Property N3_ComDom() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ComDomColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_ComDomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ComDomColumn), ColVal) Then Me(Me.dt740_045.N3_ComDomColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ComDomColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ComDomColumn.ColumnName)
                Me(Me.dt740_045.N3_ComDomColumn) = ColVal
            End Set
        End Property


        Public Property N3_ProDom() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ProDomColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_ProDomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_ProDomColumn), ColVal) Then Me(Me.dt740_045.N3_ProDomColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ProDomColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ProDomColumn.ColumnName)
                Me(Me.dt740_045.N3_ProDomColumn) = ColVal
            End Set
        End Property


        Public Property N3_IndDom() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_IndDomColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_IndDomColumn.ColumnName)
                ' This read of the cell happens after GetFieldString, so it sees any change the
                ' helper made to the cell itself, not only to ColVal.
                If Not Object.Equals(Me(Me.dt740_045.N3_IndDomColumn), ColVal) Then Me(Me.dt740_045.N3_IndDomColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                Dim ColVal As Object = Me(Me.dt740_045.N3_IndDomColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_IndDomColumn.ColumnName)
                Me(Me.dt740_045.N3_IndDomColumn) = ColVal
            End Set
        End Property


        Public Property N3_CapDom() As String
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_CapDomColumn)
                Dim fieldVal As String = Me.GetFieldString(ColVal, Me.dt740_045.N3_CapDomColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_CapDomColumn), ColVal) Then Me(Me.dt740_045.N3_CapDomColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As String)
                ' Like every String setter, this one reads the cell first. Even when the cell
                ' already holds the value being assigned, it still assigns ColVal back.
                Dim ColVal As Object = Me(Me.dt740_045.N3_CapDomColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_CapDomColumn.ColumnName)
                Me(Me.dt740_045.N3_CapDomColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' The N3_Quota getter passes False to GetFieldDec. The overload below gives the same read
        ''' with the flag chosen by the caller.
        ''' </summary>
        Public Property N3_Quota() As Decimal
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaColumn)
                Dim fieldVal As Decimal = Me.GetFieldDec(ColVal, Me.dt740_045.N3_QuotaColumn.ColumnName, False)
                ' Object.Equals compares boxed values by type and value. A Decimal 5.0 against
                ' 5.00 counts as equal and skips the write, while a Decimal 5 against an Integer 5
                ' does not.
                If Not Object.Equals(Me(Me.dt740_045.N3_QuotaColumn), ColVal) Then Me(Me.dt740_045.N3_QuotaColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal parameter cannot hold Nothing. Assigning Nothing to N3_Quota passes 0,
                ' so this setter by itself offers no way to mark the cell empty.
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuotaColumn.ColumnName)
                Me(Me.dt740_045.N3_QuotaColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' Same read as the parameterless N3_Quota, but the caller chooses the flag that the plain
        ''' getter fixes at False. It writes ColVal back only when it differs from the cell, as the
        ''' plain getter does. It has no setter; assignments go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property N3_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaColumn)
                Dim fieldVal As Decimal = Me.GetFieldDec(ColVal, Me.dt740_045.N3_QuotaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuotaColumn), ColVal) Then Me(Me.dt740_045.N3_QuotaColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_QuotaPer has the same Decimal layout as N3_Quota: a settable property plus a
        ''' read-only flag overload, both on the same column.
        ''' </summary>
        Public Property N3_QuotaPer() As Decimal
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaPerColumn)
                Dim fieldVal As Decimal = Me.GetFieldDec(ColVal, Me.dt740_045.N3_QuotaPerColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuotaPerColumn), ColVal) Then Me(Me.dt740_045.N3_QuotaPerColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Decimal)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaPerColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuotaPerColumn.ColumnName)
                Me(Me.dt740_045.N3_QuotaPerColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' VB chooses between N3_QuotaPer and N3_QuotaPer(flag) by the argument list. The flagged
        ''' form is ReadOnly, so N3_QuotaPer(True) = x does not compile.
        ''' </summary>
        Public ReadOnly Property N3_QuotaPer(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuotaPerColumn)
                Dim fieldVal As Decimal = Me.GetFieldDec(ColVal, Me.dt740_045.N3_QuotaPerColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuotaPerColumn), ColVal) Then Me(Me.dt740_045.N3_QuotaPerColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' GetFieldShort takes no flag here, and this is the only numeric column without a
        ''' bolNegative overload.
        ''' </summary>
        Public Property N3_GGPer() As Short
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_GGPerColumn)
                Dim fieldVal As Short = Me.GetFieldShort(ColVal, Me.dt740_045.N3_GGPerColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_045.N3_GGPerColumn), ColVal) Then Me(Me.dt740_045.N3_GGPerColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Short)
                Dim ColVal As Object = Me(Me.dt740_045.N3_GGPerColumn)
                ' Value is already a Short, so a count of 40000 fails at the conversion to Short
                ' in the caller, before SetField runs. The range that can reach the column is
                ' -32768 to 32767.
                Me.SetField(ColVal, Value, Me.dt740_045.N3_GGPerColumn.ColumnName)
                Me(Me.dt740_045.N3_GGPerColumn) = ColVal
            End Set
        End Property


        ''' <summary>
        ''' VB names are case-insensitive, so the lowercase GetFieldlong call binds to the helper
        ''' whatever casing it is declared with. The flag is False, as in the Decimal getters.
        ''' </summary>
        Public Property N3_QuoImp() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImpColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoImpColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoImpColumn), ColVal) Then Me(Me.dt740_045.N3_QuoImpColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImpColumn)
                ' Long setters accept the whole Int64 range and turn Nothing into 0, so an
                ' assigned 0 and an assigned Nothing look the same to SetField.
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoImpColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoImpColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' Reads the same cell as N3_QuoImp with only the flag given to GetFieldlong changed, so
        ''' any difference between N3_QuoImp and N3_QuoImp(True) comes from the helper.
        ''' </summary>
        Public ReadOnly Property N3_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImpColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoImpColumn.ColumnName, bolNegative)
                ' The flagged getter keeps the guarded write-back, so reading through either form
                ' can update the cell in the same way.
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoImpColumn), ColVal) Then Me(Me.dt740_045.N3_QuoImpColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_ReddEseZFU uses the same Long pattern. Both the getter's conversion and the setter's
        ''' storage go through the base helpers with this column's name.
        ''' </summary>
        Public Property N3_ReddEseZFU() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ReddEseZFUColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_ReddEseZFUColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_ReddEseZFUColumn), ColVal) Then Me(Me.dt740_045.N3_ReddEseZFUColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ReddEseZFUColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ReddEseZFUColumn.ColumnName)
                Me(Me.dt740_045.N3_ReddEseZFUColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_ReddEseZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ReddEseZFUColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_ReddEseZFUColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_ReddEseZFUColumn), ColVal) Then Me(Me.dt740_045.N3_ReddEseZFUColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_QuoRit, N3_QuoCre and N3_UtiCreLim are separate Long columns. None of their setters
        ''' reads or adjusts another, so any rule linking them has to be applied by the caller.
        ''' </summary>
        Public Property N3_QuoRit() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoRitColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoRitColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoRitColumn), ColVal) Then Me(Me.dt740_045.N3_QuoRitColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoRitColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoRitColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoRitColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' Passing False here gives the same result as the plain N3_QuoRit getter, because that is
        ''' the value the plain getter hard-codes.
        ''' </summary>
        Public ReadOnly Property N3_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoRitColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoRitColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoRitColumn), ColVal) Then Me(Me.dt740_045.N3_QuoRitColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        Public Property N3_QuoCre() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoCreColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoCreColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoCreColumn), ColVal) Then Me(Me.dt740_045.N3_QuoCreColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoCreColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoCreColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoCreColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' N3_QuoCre(bolNegative) has no setter, so writes must go through the parameterless
        ''' N3_QuoCre.
        ''' </summary>
        Public ReadOnly Property N3_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoCreColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoCreColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoCreColumn), ColVal) Then Me(Me.dt740_045.N3_QuoCreColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        Public Property N3_UtiCreLim() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_UtiCreLimColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_UtiCreLimColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_UtiCreLimColumn), ColVal) Then Me(Me.dt740_045.N3_UtiCreLimColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_UtiCreLimColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_UtiCreLimColumn.ColumnName)
                Me(Me.dt740_045.N3_UtiCreLimColumn) = ColVal
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed straight through. This property does no checking or inversion of its
        ''' own on the returned Long.
        ''' </summary>
        Public ReadOnly Property N3_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_UtiCreLimColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_UtiCreLimColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_UtiCreLimColumn), ColVal) Then Me(Me.dt740_045.N3_UtiCreLimColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' For an empty cell, N3_EccImp returns whatever GetFieldlong yields; it never returns
        ''' Nothing, because a Long cannot hold it.
        ''' </summary>
        Public Property N3_EccImp() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_EccImpColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_EccImpColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_EccImpColumn), ColVal) Then Me(Me.dt740_045.N3_EccImpColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_EccImpColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_EccImpColumn.ColumnName)
                Me(Me.dt740_045.N3_EccImpColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_EccImpColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_EccImpColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_EccImpColumn), ColVal) Then Me(Me.dt740_045.N3_EccImpColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_AccVers repeats the Long pattern with its own column, and its value is never derived
        ''' from or checked against other columns here.
        ''' </summary>
        Public Property N3_AccVers() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_AccVersColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_AccVersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_AccVersColumn), ColVal) Then Me(Me.dt740_045.N3_AccVersColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_AccVersColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_AccVersColumn.ColumnName)
                Me(Me.dt740_045.N3_AccVersColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_AccVersColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_AccVersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_AccVersColumn), ColVal) Then Me(Me.dt740_045.N3_AccVersColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_QuoImp_Ires is a column of its own, distinct from N3_QuoImp, so setting one does not
        ''' touch the other.
        ''' </summary>
        Public Property N3_QuoImp_Ires() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImp_IresColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoImp_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoImp_IresColumn), ColVal) Then Me(Me.dt740_045.N3_QuoImp_IresColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImp_IresColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoImp_IresColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoImp_IresColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoImp_IresColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoImp_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoImp_IresColumn), ColVal) Then Me(Me.dt740_045.N3_QuoImp_IresColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_QuoMin and N3_QuoMin_Ires likewise sit on two distinct columns with no link between
        ''' them in this code.
        ''' </summary>
        Public Property N3_QuoMin() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMinColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoMinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoMinColumn), ColVal) Then Me(Me.dt740_045.N3_QuoMinColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMinColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoMinColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoMinColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMinColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoMinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoMinColumn), ColVal) Then Me(Me.dt740_045.N3_QuoMinColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        Public Property N3_QuoMin_Ires() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMin_IresColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoMin_IresColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoMin_IresColumn), ColVal) Then Me(Me.dt740_045.N3_QuoMin_IresColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMin_IresColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_QuoMin_IresColumn.ColumnName)
                Me(Me.dt740_045.N3_QuoMin_IresColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_QuoMin_IresColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_QuoMin_IresColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_QuoMin_IresColumn), ColVal) Then Me(Me.dt740_045.N3_QuoMin_IresColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_DiCuiNoUti is stored independently. Nothing here compares it with any other column,
        ''' so any Long value is accepted.
        ''' </summary>
        Public Property N3_DiCuiNoUti() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_DiCuiNoUtiColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_DiCuiNoUtiColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_DiCuiNoUtiColumn), ColVal) Then Me(Me.dt740_045.N3_DiCuiNoUtiColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_DiCuiNoUtiColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_DiCuiNoUtiColumn.ColumnName)
                Me(Me.dt740_045.N3_DiCuiNoUtiColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_DiCuiNoUtiColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_DiCuiNoUtiColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_045.N3_DiCuiNoUtiColumn), ColVal) Then Me(Me.dt740_045.N3_DiCuiNoUtiColumn) = ColVal
                Return fieldVal
            End Get
        End Property


        ''' <summary>
        ''' N3_ACE is the last column and follows the same Long pattern, with a settable property
        ''' and a read-only flag overload.
        ''' </summary>
        Public Property N3_ACE() As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ACEColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_ACEColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_045.N3_ACEColumn), ColVal) Then Me(Me.dt740_045.N3_ACEColumn) = ColVal
                Return fieldVal
            End Get
            Set(ByVal Value As Long)
                Dim ColVal As Object = Me(Me.dt740_045.N3_ACEColumn)
                Me.SetField(ColVal, Value, Me.dt740_045.N3_ACEColumn.ColumnName)
                Me(Me.dt740_045.N3_ACEColumn) = ColVal
            End Set
        End Property
        Public ReadOnly Property N3_ACE(ByVal bolNegative As Boolean) As Long
            Get
                Dim ColVal As Object = Me(Me.dt740_045.N3_ACEColumn)
                Dim fieldVal As Long = Me.GetFieldlong(ColVal, Me.dt740_045.N3_ACEColumn.ColumnName, bolNegative)
                ' As in every getter, the cell is read a second time here. If it changed during
                ' GetFieldlong and now differs from ColVal, ColVal overwrites that change.
                If Not Object.Equals(Me(Me.dt740_045.N3_ACEColumn), ColVal) Then Me(Me.dt740_045.N3_ACEColumn) = ColVal
                Return fieldVal
            End Get
        End Property
    End Class

End Class

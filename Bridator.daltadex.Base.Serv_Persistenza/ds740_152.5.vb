' Exposes the cells of one row of the dt740_152 table as typed properties, added to the
' _740_152Row class of the ds740_152 dataset through partial declarations. Every getter reads the
' raw cell with the row's indexer on the column object from Me.dt740_152. It hands that cell and
' the column name to a base-class reader chosen by the property's type: GetFieldlong for Int64,
' GetFieldDec for Decimal, GetFieldShort for Int16 and GetFieldString for String. Every setter
' hands the current cell, the new value and the column name to SetField. Int64 and Decimal fields
' come in pairs: a read/write property and a read-only overload that takes bolNegative.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_152
    Inherits DataSetBase

    Partial Public Class _740_152Row
        Inherits DataRowBase

        ''' <summary>
        ''' Plain accessor for New_Limite2Da. The getter always passes False as the flag argument of
        ''' GetFieldlong, so it returns what that reader gives in that mode. It and the overload
        ''' below read the same column, so a value set here is the value the overload reads.
        ''' </summary>
        Public Property New_Limite2Da() As Int64
            Get
                ' The cell is looked up with the DataColumn object, not with its name. ColumnName
                ' is passed to GetFieldlong as a separate argument, so renaming the column changes
                ' only that argument and not the lookup.
                Return GetFieldlong(Me(Me.dt740_152.New_Limite2DaColumn), Me.dt740_152.New_Limite2DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes go through SetField instead of assigning to the indexer directly, so
                ' whatever DataRowBase does on a write also happens for this column. A setter
                ' written with a plain Me(column) = value would bypass it.
                SetField(Me(Me.dt740_152.New_Limite2DaColumn), value, Me.dt740_152.New_Limite2DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a parameterless property and a parameterized read-only property share a name, so
        ''' row.New_Limite2Da and row.New_Limite2Da(True) resolve to different members. This one
        ''' forwards the caller's bolNegative unchanged, so row.New_Limite2Da(False) makes exactly
        ''' the same call as the plain getter. It has no setter, so assignments must use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property New_Limite2Da(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite2DaColumn), Me.dt740_152.New_Limite2DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for New_Limite2A, also Int64 through GetFieldlong. Nothing here relates
        ''' this value to New_Limite2Da; each setter writes only its own column.
        ''' </summary>
        Public Property New_Limite2A() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite2AColumn), Me.dt740_152.New_Limite2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_152.New_Limite2AColumn), value, Me.dt740_152.New_Limite2AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for New_Limite2A; it is the only way to call GetFieldlong on this
        ''' column with True.
        ''' </summary>
        Public ReadOnly Property New_Limite2A(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_Limite2AColumn), Me.dt740_152.New_Limite2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' New_RedIvs1 and New_RedIvs2 are another Int64 pair read with GetFieldlong. Where Option
        ''' Strict Off is in effect, as in this file, a Decimal assigned here is converted
        ''' implicitly to a whole number, rounding ties to even, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property New_RedIvs1() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_RedIvs1Column), Me.dt740_152.New_RedIvs1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_152.New_RedIvs1Column), value, Me.dt740_152.New_RedIvs1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedIvs1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_RedIvs1Column), Me.dt740_152.New_RedIvs1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second member of the RedIvs pair, with its own column and the same read/write and
        ''' bolNegative forms.
        ''' </summary>
        Public Property New_RedIvs2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_RedIvs2Column), Me.dt740_152.New_RedIvs2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_152.New_RedIvs2Column), value, Me.dt740_152.New_RedIvs2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedIvs2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_RedIvs2Column), Me.dt740_152.New_RedIvs2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' New_ConC1 starts the Decimal fields, read through GetFieldDec with the same
        ''' False/bolNegative split. For example, row.New_ConC1 calls GetFieldDec(cell, name,
        ''' False), while row.New_ConC1(True) calls GetFieldDec(cell, name, True) on the same cell.
        ''' </summary>
        Public Property New_ConC1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConC1Column), Me.dt740_152.New_ConC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_ConC1Column), value, Me.dt740_152.New_ConC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConC1Column), Me.dt740_152.New_ConC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' New_ConC2, New_ConT1 and New_ConT2 repeat the New_ConC1 pattern over their own columns;
        ''' each pair of accessors touches only its own column.
        ''' </summary>
        Public Property New_ConC2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConC2Column), Me.dt740_152.New_ConC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_ConC2Column), value, Me.dt740_152.New_ConC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConC2Column), Me.dt740_152.New_ConC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_ConT1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConT1Column), Me.dt740_152.New_ConT1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_ConT1Column), value, Me.dt740_152.New_ConT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConT1Column), Me.dt740_152.New_ConT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_ConT2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConT2Column), Me.dt740_152.New_ConT2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_ConT2Column), value, Me.dt740_152.New_ConT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_ConT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_ConT2Column), Me.dt740_152.New_ConT2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' New_PerC1 through New_PerT2 are four more Decimal columns with the same pair of
        ''' accessors. Their values are stored as set and are not computed from the Con columns
        ''' anywhere in this class.
        ''' </summary>
        Public Property New_PerC1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerC1Column), Me.dt740_152.New_PerC1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_PerC1Column), value, Me.dt740_152.New_PerC1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerC1Column), Me.dt740_152.New_PerC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_PerC2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerC2Column), Me.dt740_152.New_PerC2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_PerC2Column), value, Me.dt740_152.New_PerC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerC2Column), Me.dt740_152.New_PerC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_PerT1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerT1Column), Me.dt740_152.New_PerT1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_PerT1Column), value, Me.dt740_152.New_PerT1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerT1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerT1Column), Me.dt740_152.New_PerT1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_PerT2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerT2Column), Me.dt740_152.New_PerT2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_PerT2Column), value, Me.dt740_152.New_PerT2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_PerT2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_PerT2Column), Me.dt740_152.New_PerT2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' New_TConIvs returns to Int64 and GetFieldlong. It is a stored column with no calculation
        ''' here, so it does not change when the New_RedIvs or Con fields are set.
        ''' </summary>
        Public Property New_TConIvs() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_TConIvsColumn), Me.dt740_152.New_TConIvsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt740_152.New_TConIvsColumn), value, Me.dt740_152.New_TConIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_TConIvs(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_152.New_TConIvsColumn), Me.dt740_152.New_TConIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_New_IRata is Int16 and is read by GetFieldShort, which takes no flag argument.
        ''' Unlike the Int64 and Decimal fields, it has no bolNegative overload. It lives in a
        ''' column separate from New_IRata, and setting one leaves the other unchanged.
        ''' </summary>
        Public Property Calc_New_IRata() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_152.Calc_New_IRataColumn), Me.dt740_152.Calc_New_IRataColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This setter names Int16 as the type argument of SetField explicitly, and the
                ' other Int16 setters in this class do the same.
                SetField(Of Int16)(Me(Me.dt740_152.Calc_New_IRataColumn), value, Me.dt740_152.Calc_New_IRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' New_IRata is a Decimal read through GetFieldDec, with its bolNegative overload below.
        ''' </summary>
        Public Property New_IRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_IRataColumn), Me.dt740_152.New_IRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_IRataColumn), value, Me.dt740_152.New_IRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_IRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_IRataColumn), Me.dt740_152.New_IRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_New_IIRata and New_IIRata repeat the Calc_New_IRata and New_IRata arrangement over
        ''' their own two columns.
        ''' </summary>
        Public Property Calc_New_IIRata() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_152.Calc_New_IIRataColumn), Me.dt740_152.Calc_New_IIRataColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(Me.dt740_152.Calc_New_IIRataColumn), value, Me.dt740_152.Calc_New_IIRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for New_IIRata; the paired overload below is the only form that
        ''' forwards a caller-chosen flag.
        ''' </summary>
        Public Property New_IIRata() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_IIRataColumn), Me.dt740_152.New_IIRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.New_IIRataColumn), value, Me.dt740_152.New_IIRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.New_IIRataColumn), Me.dt740_152.New_IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedMin_RM and IVSMin_RM are Decimal columns with the usual read/write and bolNegative
        ''' forms.
        ''' </summary>
        Public Property RedMin_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.RedMin_RMColumn), Me.dt740_152.RedMin_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.RedMin_RMColumn), value, Me.dt740_152.RedMin_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.RedMin_RMColumn), Me.dt740_152.RedMin_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVSMin_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.IVSMin_RMColumn), Me.dt740_152.IVSMin_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.IVSMin_RMColumn), value, Me.dt740_152.IVSMin_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVSMin_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.IVSMin_RMColumn), Me.dt740_152.IVSMin_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcMat_RM is Int16 like the Calc_ columns above. It is read by GetFieldShort without a
        ''' flag, so it has no overload and is written with SetField(Of Int16).
        ''' </summary>
        Public Property CalcMat_RM() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_152.CalcMat_RMColumn), Me.dt740_152.CalcMat_RMColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(Me.dt740_152.CalcMat_RMColumn), value, Me.dt740_152.CalcMat_RMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Maternita_RM is a Decimal column separate from CalcMat_RM; nothing in this class links
        ''' the two.
        ''' </summary>
        Public Property Maternita_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Maternita_RMColumn), Me.dt740_152.Maternita_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.Maternita_RMColumn), value, Me.dt740_152.Maternita_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Maternita_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.Maternita_RMColumn), Me.dt740_152.Maternita_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuoteAss_RM follows the Decimal pattern.
        ''' </summary>
        Public Property QuoteAss_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.QuoteAss_RMColumn), Me.dt740_152.QuoteAss_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.QuoteAss_RMColumn), value, Me.dt740_152.QuoteAss_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoteAss_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.QuoteAss_RMColumn), Me.dt740_152.QuoteAss_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotContributi_RM is a stored Decimal column and is not summed from the other _RM fields
        ''' here. It keeps whatever value was last set until a caller writes it again.
        ''' </summary>
        Public Property TotContributi_RM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.TotContributi_RMColumn), Me.dt740_152.TotContributi_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_152.TotContributi_RMColumn), value, Me.dt740_152.TotContributi_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotContributi_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_152.TotContributi_RMColumn), Me.dt740_152.TotContributi_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CollFisCarico is the only String column. GetFieldString takes no flag argument, so there
        ''' is no bolNegative overload.
        ''' </summary>
        Public Property CollFisCarico() As String
            Get
                Return GetFieldString(Me(Me.dt740_152.CollFisCaricoColumn), Me.dt740_152.CollFisCaricoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the String to SetField with the current cell and the column
                ' name, the same argument order as the numeric setters.
                SetField(Me(Me.dt740_152.CollFisCaricoColumn), value, Me.dt740_152.CollFisCaricoColumn.ColumnName)
            End Set
        End Property
    End Class


End Class

' Defines a strongly typed table and row class inside a dataset, so callers use named properties
' instead of column names and raw objects. The table keeps one field per column and exposes it as
' a property. Each row property passes that column to the DataRow indexer and converts between
' DBNull and a default value: an empty string, a zero tick Date, False or 0. The usual path is
' NewX813AccRow, where NewRow goes through NewRowFromBuilder to build an X813AccRow that caches
' its typed table; then the properties are set and AddX813AccRow attaches the row. Per-column
' metadata sits in each column's ExtendedProperties and is read back through the Ext accessors.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports System.Data

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X813AccDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Returns the column object held in a field instead of looking it up by name in Columns.
        ''' The row properties below pass these objects to the DataRow indexer, so each field must
        ''' refer to a column of this same table instance.
        ''' </summary>
        Public ReadOnly Property X813_DB7402023TCOColumn() As DataColumn
            Get
                Return Me.dcX813_DB7402023TCO
            End Get
        End Property

        Public ReadOnly Property X813_FLAGColumn() As DataColumn
            Get
                Return Me.dcX813_FLAG
            End Get
        End Property

        ''' <summary>
        ''' Same cached-column pattern as above. The matching row setter keeps at most 2 characters
        ''' in this column.
        ''' </summary>
        Public ReadOnly Property X813_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX813_Chiave
            End Get
        End Property

        ''' <summary>
        ''' The matching row setter keeps at most 16 characters in this column.
        ''' </summary>
        Public ReadOnly Property X813_CodFisColumn() As DataColumn
            Get
                Return Me.dcX813_CodFis
            End Get
        End Property

        Public ReadOnly Property X813_SubInsColumn() As DataColumn
            Get
                Return Me.dcX813_SubIns
            End Get
        End Property

        ''' <summary>
        ''' This column and the next back the two Date row properties, which use a zero tick Date to
        ''' mean DBNull.
        ''' </summary>
        Public ReadOnly Property X813_ImpDalColumn() As DataColumn
            Get
                Return Me.dcX813_ImpDal
            End Get
        End Property

        Public ReadOnly Property X813_ImpAlColumn() As DataColumn
            Get
                Return Me.dcX813_ImpAl
            End Get
        End Property

        ''' <summary>
        ''' This column and the two that follow back Boolean row properties, which write False as
        ''' DBNull rather than as a stored False.
        ''' </summary>
        Public ReadOnly Property X813_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX813_Simulazione
            End Get
        End Property

        Public ReadOnly Property X813_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX813_TipoDich
            End Get
        End Property

        Public ReadOnly Property X813_TraAccColumn() As DataColumn
            Get
                Return Me.dcX813_TraAcc
            End Get
        End Property

        Public ReadOnly Property X813_TraCreColumn() As DataColumn
            Get
                Return Me.dcX813_TraCre
            End Get
        End Property

        ''' <summary>
        ''' From here on most columns back Decimal row properties, which write 0 as DBNull.
        ''' </summary>
        Public ReadOnly Property X813_RN_IAccColumn() As DataColumn
            Get
                Return Me.dcX813_RN_IAcc
            End Get
        End Property

        Public ReadOnly Property X813_RN_IIAccColumn() As DataColumn
            Get
                Return Me.dcX813_RN_IIAcc
            End Get
        End Property

        Public ReadOnly Property X813_N37Column() As DataColumn
            Get
                Return Me.dcX813_N37
            End Get
        End Property

        Public ReadOnly Property X813_V11DovutoDaPFColumn() As DataColumn
            Get
                Return Me.dcX813_V11DovutoDaPF
            End Get
        End Property

        Public ReadOnly Property X813_V11VersatodaF24Column() As DataColumn
            Get
                Return Me.dcX813_V11VersatodaF24
            End Get
        End Property

        Public ReadOnly Property X813_V13Column() As DataColumn
            Get
                Return Me.dcX813_V13
            End Get
        End Property

        Public ReadOnly Property X813_LC1_IAccColumn() As DataColumn
            Get
                Return Me.dcX813_LC1_IAcc
            End Get
        End Property

        Public ReadOnly Property X813_LC1_IIAccColumn() As DataColumn
            Get
                Return Me.dcX813_LC1_IIAcc
            End Get
        End Property

        Public ReadOnly Property X813_LC1_c5Column() As DataColumn
            Get
                Return Me.dcX813_LC1_c5
            End Get
        End Property

        ''' <summary>
        ''' The Filler columns have the same accessor shape as the others. Only Filler03 has a typed
        ''' row property in this class.
        ''' </summary>
        Public ReadOnly Property X813_Filler03Column() As DataColumn
            Get
                Return Me.dcX813_Filler03
            End Get
        End Property

        Public ReadOnly Property X813_Filler04Column() As DataColumn
            Get
                Return Me.dcX813_Filler04
            End Get
        End Property

        Public ReadOnly Property X813_Filler05Column() As DataColumn
            Get
                Return Me.dcX813_Filler05
            End Get
        End Property

        Public ReadOnly Property X813_Filler06Column() As DataColumn
            Get
                Return Me.dcX813_Filler06
            End Get
        End Property

        Public ReadOnly Property X813_Filler07Column() As DataColumn
            Get
                Return Me.dcX813_Filler07
            End Get
        End Property

        Public ReadOnly Property X813_Filler08Column() As DataColumn
            Get
                Return Me.dcX813_Filler08
            End Get
        End Property

        Public ReadOnly Property X813_IVS_Old_IRataColumn() As DataColumn
            Get
                Return Me.dcX813_IVS_Old_IRata
            End Get
        End Property

        Public ReadOnly Property X813_IVS_Old_IIRataColumn() As DataColumn
            Get
                Return Me.dcX813_IVS_Old_IIRata
            End Get
        End Property

        Public ReadOnly Property X813_CredAnnoPrecF24Column() As DataColumn
            Get
                Return Me.dcX813_CredAnnoPrecF24
            End Get
        End Property

        Public ReadOnly Property X813_Old_CrePrecCompColumn() As DataColumn
            Get
                Return Me.dcX813_Old_CrePrecComp
            End Get
        End Property

        Public ReadOnly Property X813_CLP_R1_IAccColumn() As DataColumn
            Get
                Return Me.dcX813_CLP_R1_IAcc
            End Get
        End Property

        Public ReadOnly Property X813_CLP_R1_IIAccColumn() As DataColumn
            Get
                Return Me.dcX813_CLP_R1_IIAcc
            End Get
        End Property

        Public ReadOnly Property X813_EccVerF24Column() As DataColumn
            Get
                Return Me.dcX813_EccVerF24
            End Get
        End Property

        Public ReadOnly Property X813_IAcc_LMColumn() As DataColumn
            Get
                Return Me.dcX813_IAcc_LM
            End Get
        End Property

        Public ReadOnly Property X813_IIAcc_LMColumn() As DataColumn
            Get
                Return Me.dcX813_IIAcc_LM
            End Get
        End Property

        Public ReadOnly Property X813_LM44Column() As DataColumn
            Get
                Return Me.dcX813_LM44
            End Get
        End Property

        Public ReadOnly Property X813_Q49IAccdovutoColumn() As DataColumn
            Get
                Return Me.dcX813_Q49IAccdovuto
            End Get
        End Property

        Public ReadOnly Property X813_Q49IIAccdovutoColumn() As DataColumn
            Get
                Return Me.dcX813_Q49IIAccdovuto
            End Get
        End Property

        Public ReadOnly Property X813_Q49EccF24Column() As DataColumn
            Get
                Return Me.dcX813_Q49EccF24
            End Get
        End Property

        Public ReadOnly Property X813_M18IAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_M18IAccDov
            End Get
        End Property

        Public ReadOnly Property X813_M18IIAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_M18IIAccDov
            End Get
        End Property

        Public ReadOnly Property X813_M18c3Column() As DataColumn
            Get
                Return Me.dcX813_M18c3
            End Get
        End Property

        Public ReadOnly Property X813_W6IAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_W6IAccDov
            End Get
        End Property

        Public ReadOnly Property X813_W6IIAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_W6IIAccDov
            End Get
        End Property

        Public ReadOnly Property X813_W6EccComF24Column() As DataColumn
            Get
                Return Me.dcX813_W6EccComF24
            End Get
        End Property

        Public ReadOnly Property X813_W7IAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_W7IAccDov
            End Get
        End Property

        Public ReadOnly Property X813_W7IIAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_W7IIAccDov
            End Get
        End Property

        Public ReadOnly Property X813_W7EccComF24Column() As DataColumn
            Get
                Return Me.dcX813_W7EccComF24
            End Get
        End Property

        Public ReadOnly Property X813_V5Column() As DataColumn
            Get
                Return Me.dcX813_V5
            End Get
        End Property

        Public ReadOnly Property X813_CR7DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR7DiCui
            End Get
        End Property

        Public ReadOnly Property X813_CR9DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR9DiCui
            End Get
        End Property

        Public ReadOnly Property X813_CR12DiCuiF24Column() As DataColumn
            Get
                Return Me.dcX813_CR12DiCuiF24
            End Get
        End Property

        Public ReadOnly Property X813_Filler01Column() As DataColumn
            Get
                Return Me.dcX813_Filler01
            End Get
        End Property

        Public ReadOnly Property X813_CR16DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR16DiCui
            End Get
        End Property

        Public ReadOnly Property X813_CR17DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR17DiCui
            End Get
        End Property

        Public ReadOnly Property X813_CR30DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR30DiCui
            End Get
        End Property

        Public ReadOnly Property X813_CompF24RTColumn() As DataColumn
            Get
                Return Me.dcX813_CompF24RT
            End Get
        End Property

        Public ReadOnly Property X813_CreIvsUtiColumn() As DataColumn
            Get
                Return Me.dcX813_CreIvsUti
            End Get
        End Property

        Public ReadOnly Property X813_CreIvsF24Column() As DataColumn
            Get
                Return Me.dcX813_CreIvsF24
            End Get
        End Property

        Public ReadOnly Property X813_Filler02Column() As DataColumn
            Get
                Return Me.dcX813_Filler02
            End Get
        End Property

        Public ReadOnly Property X813_CR31DiCuiColumn() As DataColumn
            Get
                Return Me.dcX813_CR31DiCui
            End Get
        End Property

        Public ReadOnly Property X813_M32IAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_M32IAccDov
            End Get
        End Property

        Public ReadOnly Property X813_M32IIAccDovColumn() As DataColumn
            Get
                Return Me.dcX813_M32IIAccDov
            End Get
        End Property

        Public ReadOnly Property X813_M32c4Column() As DataColumn
            Get
                Return Me.dcX813_M32c4
            End Get
        End Property

        Public ReadOnly Property X813_X58CreImpF24Column() As DataColumn
            Get
                Return Me.dcX813_X58CreImpF24
            End Get
        End Property

        Public ReadOnly Property X813_CR13DiCuiF24Column() As DataColumn
            Get
                Return Me.dcX813_CR13DiCuiF24
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this can be larger
        ''' than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As X813AccRow
            Get
                ' The index is zero based, and an out-of-range index throws from the Rows
                ' collection. The cast holds because NewRowFromBuilder builds every row of this
                ' table as an X813AccRow.
                Return CType(Me.Rows(index), X813AccRow)
            End Get
        End Property

        Public Overrides Function Clone() As Data.DataTable
            ' The base Clone creates a new instance of the same runtime type with the schema but
            ' no rows, so the cast to X813AccDataTable succeeds.
            Dim cln As X813AccDataTable = CType(MyBase.Clone, X813AccDataTable)
            ' InitVars runs on the copy before it is returned, so state it sets up refers to the
            ' clone's own columns and not to this table's.
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX813AccRow() As X813AccRow
            ' NewRow calls NewRowFromBuilder, so the cast is valid. The row starts Detached: its
            ' properties can be set, but it is not in Rows and not counted until AddX813AccRow is
            ' called.
            Return CType(Me.NewRow, X813AccRow)
        End Function

        Public Sub RemoveX813AccRow(ByVal row As X813AccRow)
            ' Rows.Remove takes the row out of the collection at once, unlike Delete, so no
            ' Deleted state is left for an adapter to send. A row that does not belong to this
            ' table makes Remove throw ArgumentException.
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX813AccRow(ByVal row As X813AccRow)
            ' Rows.Add checks constraints and throws if the row already belongs to a table,
            ' including this one, so a row can be added only once.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Enumerates Rows as untyped objects. A For Each loop that declares an X813AccRow
            ' variable casts each element as it goes.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table builds, whether from NewRow or from loading data, passes through
            ' here. That is what makes the casts to X813AccRow elsewhere safe to rely on.
            Return New X813AccRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it creates row arrays internally, so those arrays hold
            ' X813AccRow elements.
            Return GetType(X813AccRow)
        End Function

        ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Reads an integer from the column's ExtendedProperties. CInt turns a missing key,
                ' returned as Nothing, into 0, but a non-numeric value throws
                ' InvalidCastException.
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Same lookup as ExtTipoCampoOrg under its own key. A missing key also yields 0.
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Same lookup under the ExtLenDec key.
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' Same lookup under the ExtTipoValidita key.
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        ReadOnly Property RetLenTab() As Integer
            Get
                ' A fixed value, not computed from the columns or their ExtLenCampoOrg values.
                ' Adding or resizing columns does not change it.
                Return 659
            End Get
        End Property

        ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' CStr of a missing key returns Nothing, not an empty string, so callers comparing
                ' the result should allow for both.
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X813AccRow
        Inherits DataRow

        ''' <summary>
        ''' Friend, so code outside the assembly gets rows only through the table's NewRow path and
        ''' never constructs them directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table through the builder.
            ' The typed reference is cached so each property below can reach its column without a
            ' cast per access.
            Me.dtX813Acc = CType(Me.Table, X813AccDataTable)
        End Sub

        Public Property X813_DB7402023TCO() As String
            Get
                Try
                    ' A null column value comes back as DBNull, and converting DBNull to String
                    ' throws InvalidCastException. The Catch turns that into "", so null and a
                    ' stored empty string read the same.
                    Return CType(Me(Me.dtX813Acc.X813_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, Nothing compares equal to "", so both Nothing and "" clear the
                ' column to DBNull instead of storing an empty string.
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_DB7402023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X813_FLAG() As String
            Get
                Try
                    ' Same null handling as above: a DBNull column reads as "".
                    Return CType(Me(Me.dtX813Acc.X813_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps only the first character, so "SX" is stored as "S". Strings
                    ' shorter than the limit are stored unchanged.
                    Me(Me.dtX813Acc.X813_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X813_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Truncates to two characters: "ABC" is stored as "AB".
                    Me(Me.dtX813Acc.X813_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X813_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Truncates to sixteen characters: an 18-character input keeps its first 16
                    ' and drops the last 2.
                    Me(Me.dtX813Acc.X813_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X813_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Single-character column, with the same truncation rule as X813_FLAG.
                    Me(Me.dtX813Acc.X813_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X813_ImpDal() As Date
            Get
                Try
                    ' Converting DBNull to Date throws InvalidCastException, so an empty column
                    ' reads as New Date(0), the zero tick value.
                    Return CType(Me(Me.dtX813Acc.X813_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The zero tick Date works as the null marker in both directions. Assigning it
                ' clears the column, so that exact value can never be stored as a real date.
                If Value = New Date(0) Then
                    Me(Me.dtX813Acc.X813_ImpDalColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_ImpDalColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_ImpAl() As Date
            Get
                Try
                    ' Same DBNull-to-zero-tick mapping as X813_ImpDal.
                    Return CType(Me(Me.dtX813Acc.X813_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = New Date(0) Then
                    Me(Me.dtX813Acc.X813_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_ImpAlColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_Simulazione() As Boolean
            Get
                Try
                    ' DBNull reads as False here, so an unset column and a cleared one look the
                    ' same to callers.
                    Return CType(Me(Me.dtX813Acc.X813_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is written as DBNull, so the column holds either True or null. A
                ' DataTable.Select filter such as "column = False" therefore matches none of these
                ' rows, because DBNull does not compare equal to False.
                If Value = False Then
                    Me(Me.dtX813Acc.X813_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX813Acc.X813_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X813_TraAcc() As Boolean
            Get
                Try
                    ' Same Boolean mapping as X813_Simulazione: DBNull reads as False.
                    Return CType(Me(Me.dtX813Acc.X813_TraAccColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX813Acc.X813_TraAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_TraAccColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_TraCre() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_TraCreColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False clears the column to DBNull, as in X813_Simulazione.
                If Value = False Then
                    Me(Me.dtX813Acc.X813_TraCreColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_TraCreColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_RN_IAcc() As Decimal
            Get
                Try
                    ' DBNull reads as 0, so a missing amount and a zero amount can't be told apart
                    ' through this property.
                    Return CType(Me(Me.dtX813Acc.X813_RN_IAccColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull. Setting 0 and reading it back gives 0, but the
                ' column's IsNull test is then true, and DataTable.Compute sums skip these rows
                ' rather than adding 0.
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_RN_IAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_RN_IAccColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_RN_IIAcc() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_RN_IIAccColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_RN_IIAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_RN_IIAccColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_N37() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_N37Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_N37Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_N37Column) = Value
                End If
            End Set
        End Property

        Public Property X813_V11DovutoDaPF() As Decimal
            Get
                Try
                    ' Same Decimal mapping: DBNull reads as 0.
                    Return CType(Me(Me.dtX813Acc.X813_V11DovutoDaPFColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_V11DovutoDaPFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_V11DovutoDaPFColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_V11VersatodaF24() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_V11VersatodaF24Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    ' Writing 0 clears the column, so code that checks for null to detect an unset
                    ' amount also treats an explicit zero as unset.
                    Me(Me.dtX813Acc.X813_V11VersatodaF24Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_V11VersatodaF24Column) = Value
                End If
            End Set
        End Property

        Public Property X813_V13() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_V13Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_V13Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_V13Column) = Value
                End If
            End Set
        End Property

        Public Property X813_LC1_IAcc() As Decimal
            Get
                Try
                    ' Same Decimal mapping: DBNull reads as 0.
                    Return CType(Me(Me.dtX813Acc.X813_LC1_IAccColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_LC1_IAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_LC1_IAccColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_LC1_IIAcc() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_LC1_IIAccColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_LC1_IIAccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_LC1_IIAccColumn) = Value
                End If
            End Set
        End Property

        Public Property X813_LC1_c5() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX813Acc.X813_LC1_c5Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero becomes DBNull here as in the other Decimal setters, so a cleared value and
                ' a zero value read the same.
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_LC1_c5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_LC1_c5Column) = Value
                End If
            End Set
        End Property

        Public Property X813_Filler03() As Decimal
            Get
                Try
                    ' Filler03 follows the same Decimal pattern: a null column reads as 0.
                    Return CType(Me(Me.dtX813Acc.X813_Filler03Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Writing 0 stores DBNull, keeping Filler03 consistent with the other Decimal
                ' properties of this row.
                If Value = 0 Then
                    Me(Me.dtX813Acc.X813_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_Filler03Column) = Value
                End If
            End Set
        End Property

    End Class

End Class

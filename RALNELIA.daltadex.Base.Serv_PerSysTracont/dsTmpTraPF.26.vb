' Typed DataSet built on the framework's DataSetBase, with a row class X813AccRow and a table
' class X814RDDataTable. Every decimal property on X813AccRow treats a null cell and zero as the
' same value. A read of a null cell gives 0, and a write of 0 stores DBNull, so a round trip of 0
' leaves the cell null. The one string property follows the same pattern with the empty string and
' keeps only the first character. X814RDDataTable keeps one DataColumn field per column. InitVars
' fills those fields by name, so it must run after the columns exist and before the fields are
' used.
Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class X813AccRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal column with a zero-means-null mapping: a stored 12.5 reads back as 12.5, while a
        ''' cell holding DBNull reads back as 0.
        ''' </summary>
        Public Property X813_CR30DiCui() As Decimal
            Get
                ' Casting DBNull to Decimal raises InvalidCastException, so this catch is what
                ' turns an unset cell into 0. Any other stored value that fails the cast also
                ' comes back as 0 instead of an error.
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR30DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                ' Writing 0 stores DBNull instead of zero, so this setter never leaves an explicit
                ' 0 in the column, and callers cannot tell a written 0 from a cell that was never
                ' set.
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR30DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR30DiCuiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same null/zero mapping as X813_CR30DiCui: reading a null cell gives 0, and writing 0
        ''' clears the cell.
        ''' </summary>
        Public Property X813_CompF24RT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CompF24RTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                ' Setting 0 over an earlier non-zero value clears the cell to DBNull, and that
                ' still counts as a change to the row.
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CompF24RTColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CompF24RTColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same null/zero mapping, so a sum over this column can read every row through
        ''' the property without checking for DBNull first.
        ''' </summary>
        Public Property X813_CreIvsUti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CreIvsUtiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CreIvsUtiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CreIvsUtiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same null/zero mapping; a negative value such as -3 is stored as given, because
        ''' only exactly 0 becomes DBNull.
        ''' </summary>
        Public Property X813_CreIvsF24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CreIvsF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CreIvsF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CreIvsF24Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Single-character string column, where the empty string plays the role that 0 plays for
        ''' the decimal columns.
        ''' </summary>
        Public Property X813_Filler02() As String
            Get
                Try 
                    ' A DBNull cell fails the String cast with InvalidCastException and is
                    ' reported as an empty string.
                    Return CType(Me(Me.dtX813Acc.X813_Filler02Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic string comparison, Nothing equals "", so both Nothing and ""
                ' clear the cell to DBNull.
                If (value = "") Then
                    Me(Me.dtX813Acc.X813_Filler02Column) = Global.System.Convert.DBNull
                Else
                    ' Only the first character is kept: assigning "AB" stores "A", and a later
                    ' read returns "A", not the value that was set.
                    Me(Me.dtX813Acc.X813_Filler02Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same null/zero mapping as the other decimal columns: a read of a null cell gives 0, and
        ''' a write of 0 gives DBNull.
        ''' </summary>
        Public Property X813_CR31DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR31DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR31DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR31DiCuiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same null/zero mapping as the other decimal properties of this row.
        ''' </summary>
        Public Property X813_M32IAccDov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M32IAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M32IAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M32IAccDovColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same mapping; a value of 0.00 also compares equal to 0 and is stored as DBNull.
        ''' </summary>
        Public Property X813_M32IIAccDov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M32IIAccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M32IIAccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M32IIAccDovColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same null/zero mapping; the cast in the getter fails only for values that
        ''' cannot convert to Decimal.
        ''' </summary>
        Public Property X813_M32c4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_M32c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_M32c4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_M32c4Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same null/zero mapping, so code that must store a real zero has to write the
        ''' column through the row indexer instead of this property.
        ''' </summary>
        Public Property X813_X58CreImpF24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_X58CreImpF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_X58CreImpF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_X58CreImpF24Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last decimal column of the row, with the same mapping: a null read gives 0 and a write
        ''' of 0 gives DBNull.
        ''' </summary>
        Public Property X813_CR13DiCuiF24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX813Acc.X813_CR13DiCuiF24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX813Acc.X813_CR13DiCuiF24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813Acc.X813_CR13DiCuiF24Column) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class X814RDDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, so later code can use a field instead of a lookup by name on
        ''' each access. They stay Nothing until InitVars runs against a table that has these
        ''' columns.
        ''' </summary>
        Private dcX814_DB7402023TCO As Global.System.Data.DataColumn
        Private dcX814_FLAG As Global.System.Data.DataColumn
        Private dcX814_Chiave As Global.System.Data.DataColumn
        Private dcX814_CodFis As Global.System.Data.DataColumn
        Private dcX814_SubIns As Global.System.Data.DataColumn
        Private dcX814_ImpDal As Global.System.Data.DataColumn
        Private dcX814_ImpAl As Global.System.Data.DataColumn
        Private dcX814_Simulazione As Global.System.Data.DataColumn
        Private dcX814_TipoDich As Global.System.Data.DataColumn
        Private dcX814_RipCodif As Global.System.Data.DataColumn
        Private dcX814_DesAtNew As Global.System.Data.DataColumn
        Private dcX814_CodifNew As Global.System.Data.DataColumn
        Private dcX814_DatCessAtt As Global.System.Data.DataColumn
        Private dcX814_BarCon As Global.System.Data.DataColumn
        Private dcX814_BarFam As Global.System.Data.DataColumn
        Private dcX814_D10Agri As Global.System.Data.DataColumn
        Private dcX814_D10Prod As Global.System.Data.DataColumn
        Private dcX814_D10Forn As Global.System.Data.DataColumn
        Private dcX814_D10EnergiaRinnov As Global.System.Data.DataColumn
        Private dcX814_S32PossessoDoc As Global.System.Data.DataColumn
        Private dcX814_S32CompPositivi As Global.System.Data.DataColumn
        Private dcX814_S32CompNegativi As Global.System.Data.DataColumn
        Private dcX814_D10Enoturismo As Global.System.Data.DataColumn
        Private dcX814_D10CommPiante As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table under the fixed name X814RD and calls InitClass before the base-class
        ''' settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X814RD")
            InitClass
            ' Both constructors assign these same values to NomeDatabase and OrdineAggiornamento,
            ' so the two ways of building the table agree on them.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Takes only the TableName of the given table: its columns and rows are not read here, and
        ''' neither InitClass nor InitVars is called, so the column fields stay Nothing until
        ''' InitVars runs.
        ''' </summary>
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Looks each column up by name in Me.Columns. A name that is not found yields Nothing for
        ''' that field rather than an error, so a mismatched schema only shows up when the field is
        ''' later used.
        ''' </summary>
        Friend Sub InitVars()
            ' Each string here must match a column name in the table; renaming a column without
            ' changing its string here leaves the matching field Nothing.
            Me.dcX814_DB7402023TCO = Me.Columns("X814_DB7402023TCO")
            Me.dcX814_FLAG = Me.Columns("X814_FLAG")
            Me.dcX814_Chiave = Me.Columns("X814_Chiave")
            Me.dcX814_CodFis = Me.Columns("X814_CodFis")
            Me.dcX814_SubIns = Me.Columns("X814_SubIns")
            Me.dcX814_ImpDal = Me.Columns("X814_ImpDal")
            Me.dcX814_ImpAl = Me.Columns("X814_ImpAl")
            Me.dcX814_Simulazione = Me.Columns("X814_Simulazione")
            Me.dcX814_TipoDich = Me.Columns("X814_TipoDich")
            Me.dcX814_RipCodif = Me.Columns("X814_RipCodif")
            Me.dcX814_DesAtNew = Me.Columns("X814_DesAtNew")
            Me.dcX814_CodifNew = Me.Columns("X814_CodifNew")
            Me.dcX814_DatCessAtt = Me.Columns("X814_DatCessAtt")
            Me.dcX814_BarCon = Me.Columns("X814_BarCon")
            Me.dcX814_BarFam = Me.Columns("X814_BarFam")
            Me.dcX814_D10Agri = Me.Columns("X814_D10Agri")
            Me.dcX814_D10Prod = Me.Columns("X814_D10Prod")
            Me.dcX814_D10Forn = Me.Columns("X814_D10Forn")
            Me.dcX814_D10EnergiaRinnov = Me.Columns("X814_D10EnergiaRinnov")
            Me.dcX814_S32PossessoDoc = Me.Columns("X814_S32PossessoDoc")
            Me.dcX814_S32CompPositivi = Me.Columns("X814_S32CompPositivi")
            Me.dcX814_S32CompNegativi = Me.Columns("X814_S32CompNegativi")
            Me.dcX814_D10Enoturismo = Me.Columns("X814_D10Enoturismo")
            ' Adding a column to the table needs a new field above and a matching assignment here,
            ' or the new column has no cached reference.
            Me.dcX814_D10CommPiante = Me.Columns("X814_D10CommPiante")
        End Sub
        
    End Class
    
End Class

' Gives typed access to the columns of one row: each property reads its column through the table's
' column object and turns a DBNull or other uncastable value into the type's default. Each setter
' works the other way and stores DBNull when given that same default. The string setters also cut
' the value to a fixed length before storing. A second table type declares the DataColumn fields
' for another table, and its constructors set the table name and fixed base settings. Because
' reads and writes map the default and DBNull onto each other, a caller cannot tell a stored
' default from a missing value.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase


    Partial Public Class X814RDRow
        Inherits DataRow
        
        ''' <summary>
        ''' Nullable date column shown as a plain Date. New Date (DateTime.MinValue, 01/01/0001
        ''' 00:00) means "no value" both on read and on write, so that exact date can never be
        ''' stored.
        ''' </summary>
        Public Property X814_ImpAl() As Date
            Get
                ' The Try exists because the DataRow indexer returns DBNull.Value for a null cell,
                ' and CType of DBNull to Date throws InvalidCastException rather than returning a
                ' default.
                Try 
                    ' Indexing by the DataColumn object avoids a lookup by name. Any exception
                    ' other than InvalidCastException, such as a deleted or detached row, is not
                    ' caught and reaches the caller.
                    Return CType(Me(Me.dtX814RD.X814_ImpAlColumn),Date)
                Catch e As InvalidCastException
                    ' Returns the same value the setter treats as empty, so reading a null cell
                    ' and writing the result back leaves the cell null.
                    Return New Date
                End Try
            End Get
            Set
                ' Compares against DateTime.MinValue. Only that exact tick count matches, so
                ' 01/01/0001 00:00:01 is stored as a real value.
                If (value = New Date) Then
                    ' System.Convert.DBNull is DBNull.Value, the DataRow marker for a database
                    ' null.
                    Me(Me.dtX814RD.X814_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_ImpAlColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column that only ever holds True or DBNull through this setter. False is never
        ''' written, so a reader that checks the raw cell must treat DBNull as False.
        ''' </summary>
        Public Property X814_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_SimulazioneColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' False maps to DBNull: assigning False to a row whose cell is True clears the
                ' cell instead of storing False.
                If (value = False) Then
                    Me(Me.dtX814RD.X814_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' One-character code column. The getter returns "" for a null cell, and the setter keeps
        ''' only the first character.
        ''' </summary>
        Public Property X814_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_TipoDichColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In VB, a Nothing string compares equal to "", so both Nothing and "" clear the
                ' column rather than throwing.
                If (value = "") Then
                    Me(Me.dtX814RD.X814_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Left is the Microsoft.VisualBasic function: "AB" is stored as "A". Strings
                    ' shorter than the length are kept whole.
                    Me(Me.dtX814RD.X814_TipoDichColumn) = Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same True/DBNull storage rule as X814_Simulazione: False read back may mean either never
        ''' set or explicitly cleared.
        ''' </summary>
        Public Property X814_RipCodif() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_RipCodifColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX814RD.X814_RipCodifColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_RipCodifColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Text column capped at 46 characters by the setter. Empty and Nothing both clear it.
        ''' </summary>
        Public Property X814_DesAtNew() As String
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_DesAtNewColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX814RD.X814_DesAtNewColumn) = System.Convert.DBNull
                Else
                    ' A 50-character string is stored as its first 46 characters, with no error
                    ' raised. Longer input is silently shortened, so a caller that needs the full
                    ' text must check the length itself.
                    Me(Me.dtX814RD.X814_DesAtNewColumn) = Left(value,46)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Six-character code column, with the same empty-to-DBNull rule as the other string
        ''' properties.
        ''' </summary>
        Public Property X814_CodifNew() As String
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_CodifNewColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX814RD.X814_CodifNewColumn) = System.Convert.DBNull
                Else
                    ' "ABCDEFGH" is stored as "ABCDEF". A value of exactly 6 characters passes
                    ' through unchanged.
                    Me(Me.dtX814RD.X814_CodifNewColumn) = Left(value,6)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Second nullable date in the row. As with X814_ImpAl, DateTime.MinValue stands for an
        ''' empty cell in both directions.
        ''' </summary>
        Public Property X814_DatCessAtt() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_DatCessAttColumn),Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set
                ' Only DateTime.MinValue clears the cell. Any other date, including one with only
                ' a time part on day 1 of year 1, is stored.
                If (value = New Date) Then
                    Me(Me.dtX814RD.X814_DatCessAttColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_DatCessAttColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag column using the True-or-DBNull rule. A cast failure on read, for example from a
        ''' non-Boolean value in the cell, also yields False.
        ''' </summary>
        Public Property X814_BarCon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_BarConColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX814RD.X814_BarConColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_BarConColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag column with the same True-or-DBNull rule. Setting False always leaves the cell
        ''' DBNull.
        ''' </summary>
        Public Property X814_BarFam() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_BarFamColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX814RD.X814_BarFamColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_BarFamColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column where zero and null are the same: writing 0 stores DBNull, and
        ''' reading DBNull returns 0.
        ''' </summary>
        Public Property X814_D10Agri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10AgriColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00D also equals 0 and clears the cell. A
                ' value such as 0.01 is stored.
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10AgriColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10AgriColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the same zero-means-null mapping as X814_D10Agri.
        ''' </summary>
        Public Property X814_D10Prod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10ProdColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10ProdColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10ProdColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the same zero-means-null mapping. Negative values are stored as
        ''' given, since only exact zero is special.
        ''' </summary>
        Public Property X814_D10Forn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10FornColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10FornColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10FornColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the same zero-means-null mapping. Summing these properties is safe
        ''' because nulls read as 0.
        ''' </summary>
        Public Property X814_D10EnergiaRinnov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10EnergiaRinnovColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10EnergiaRinnovColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10EnergiaRinnovColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Flag column using the True-or-DBNull rule shared by every Boolean property in this row.
        ''' </summary>
        Public Property X814_S32PossessoDoc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_S32PossessoDocColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX814RD.X814_S32PossessoDocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_S32PossessoDocColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. A total of 0 cannot be told apart from an absent value once stored.
        ''' </summary>
        Public Property X814_S32CompPositivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_S32CompPositiviColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                ' Writing 0 stores DBNull, for example after two amounts cancel out, rather than
                ' storing a numeric zero.
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_S32CompPositiviColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_S32CompPositiviColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount paired with X814_S32CompPositivi, with the same zero-means-null mapping.
        ''' </summary>
        Public Property X814_S32CompNegativi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_S32CompNegativiColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_S32CompNegativiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_S32CompNegativiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the zero-means-null mapping, like the other D10 amounts.
        ''' </summary>
        Public Property X814_D10Enoturismo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10EnoturismoColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10EnoturismoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10EnoturismoColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the zero-means-null mapping. Reading a cell that holds a value not
        ''' convertible to Decimal also returns 0.
        ''' </summary>
        Public Property X814_D10CommPiante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX814RD.X814_D10CommPianteColumn),Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX814RD.X814_D10CommPianteColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX814RD.X814_D10CommPianteColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()> _
    Partial Public Class X815LMDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each private DataColumn field keeps the column object for one column of this table, so
        ''' row code can index cells by object rather than by name.
        ''' </summary>
        Private dcX815_DB7402023TCO As DataColumn
        
        Private dcX815_FLAG As DataColumn
        
        ''' <summary>
        ''' Column object for the Chiave column of this table.
        ''' </summary>
        Private dcX815_Chiave As DataColumn
        
        Private dcX815_CodFis As DataColumn
        
        Private dcX815_SubIns As DataColumn
        
        Private dcX815_ImpDal As DataColumn
        
        Private dcX815_ImpAl As DataColumn
        
        Private dcX815_Simulazione As DataColumn
        
        ''' <summary>
        ''' Column object for the TipoDich column of this table.
        ''' </summary>
        Private dcX815_TipoDich As DataColumn
        
        Private dcX815_Impresa As DataColumn
        
        Private dcX815_Autonomo As DataColumn
        
        Private dcX815_ImpFamBar As DataColumn
        
        Private dcX815_BarCon As DataColumn
        
        Private dcX815_RipCodif As DataColumn
        
        Private dcX815_LM1 As DataColumn
        
        ''' <summary>
        ''' Column object for the DesAt column of this table.
        ''' </summary>
        Private dcX815_DesAt As DataColumn
        
        Private dcX815_LM1DatCesAtt As DataColumn
        
        Private dcX815_Filler02 As DataColumn
        
        Private dcX815_RipRimFin As DataColumn
        
        Private dcX815_LM3DaContab As DataColumn
        
        Private dcX815_LM5_AltCompNeg As DataColumn
        
        Private dcX815_LM5_L208 As DataColumn
        
        Private dcX815_LM5_Comma8 As DataColumn
        
        Private dcX815_LM5_Comma9 As DataColumn
        
        Private dcX815_LM5_Comma10 As DataColumn
        
        Private dcX815_LM07_Altri As DataColumn
        
        Private dcX815_Impresa_II As DataColumn
        
        Private dcX815_Autonomo_II As DataColumn
        
        Private dcX815_ImpFamBar_II As DataColumn
        
        Private dcX815_LM22c1 As DataColumn
        
        Private dcX815_LM22c3 As DataColumn
        
        Private dcX815_LM23c1 As DataColumn
        
        Private dcX815_LM23c3 As DataColumn
        
        Private dcX815_LM24c1 As DataColumn
        
        Private dcX815_LM24c3 As DataColumn
        
        Private dcX815_LM25c1 As DataColumn
        
        Private dcX815_LM25c3 As DataColumn
        
        Private dcX815_LM26c1 As DataColumn
        
        Private dcX815_LM26c3 As DataColumn
        
        Private dcX815_LM27c1 As DataColumn
        
        Private dcX815_LM27c3 As DataColumn
        
        Private dcX815_LM35_AltContr As DataColumn
        
        Private dcX815_Impresa_II_2 As DataColumn
        
        Private dcX815_Autonomo_II_2 As DataColumn
        
        Private dcX815_ImpFamBar_II_2 As DataColumn
        
        Private dcX815_LM22c1_2 As DataColumn
        
        Private dcX815_LM22c3_2 As DataColumn
        
        Private dcX815_LM23c1_2 As DataColumn
        
        Private dcX815_LM23c3_2 As DataColumn
        
        Private dcX815_LM24c1_2 As DataColumn
        
        Private dcX815_LM24c3_2 As DataColumn
        
        Private dcX815_LM25c1_2 As DataColumn
        
        Private dcX815_LM25c3_2 As DataColumn
        
        Private dcX815_LM26c1_2 As DataColumn
        
        Private dcX815_LM26c3_2 As DataColumn
        
        Private dcX815_LM27c1_2 As DataColumn
        
        Private dcX815_LM27c3_2 As DataColumn
        
        Private dcX815_LM35_AltContr_2 As DataColumn
        
        Private dcX815_LM40c2_Man As DataColumn
        
        Private dcX815_LM40c3 As DataColumn
        
        Private dcX815_LM40c4_Man As DataColumn
        
        Private dcX815_LM40c5_Man As DataColumn
        
        Private dcX815_LM40c6_Man As DataColumn
        
        Private dcX815_LM40c7_Man As DataColumn
        
        Private dcX815_LM40c8_Man As DataColumn
        
        Private dcX815_LM40c9_Man As DataColumn
        
        Private dcX815_LM40c10_Man As DataColumn
        
        Private dcX815_LM40c11_Man As DataColumn
        
        Private dcX815_LM40c40_Man As DataColumn
        
        Private dcX815_S25_c1Num As DataColumn
        
        Private dcX815_S25_c2Imp As DataColumn
        
        Private dcX815_S25_c3Num As DataColumn
        
        Private dcX815_S25_c4Imp As DataColumn
        
        Private dcX815_S26_c1Num As DataColumn
        
        Private dcX815_S26_c2Imp As DataColumn
        
        Private dcX815_S26_c3Num As DataColumn
        
        Private dcX815_S26_c4Imp As DataColumn
        
        Private dcX815_S32PossessoDoc As DataColumn
        
        Private dcX815_S32CompPositivi As DataColumn
        
        Private dcX815_S32CompNegativi As DataColumn
        
        Private dcX815_S40TotRit As DataColumn
        
        Private dcX815_S376 As DataColumn
        
        Private dcX815_S377 As DataColumn
        
        Private dcX815_S378 As DataColumn
        
        Private dcX815_Filler01 As DataColumn
        
        Private dcX815_S381 As DataColumn
        
        Private dcX815_LM22c4 As DataColumn
        
        Private dcX815_LM23c4 As DataColumn
        
        Private dcX815_LM24c4 As DataColumn
        
        Private dcX815_LM25c4 As DataColumn
        
        Private dcX815_LM26c4 As DataColumn
        
        Private dcX815_LM27c4 As DataColumn
        
        Private dcX815_LM22c4_2 As DataColumn
        
        Private dcX815_LM23c4_2 As DataColumn
        
        Private dcX815_LM24c4_2 As DataColumn
        
        Private dcX815_LM25c4_2 As DataColumn
        
        Private dcX815_LM26c4_2 As DataColumn
        
        Private dcX815_LM27c4_2 As DataColumn
        
        Private dcX815_LM40c12_Man As DataColumn
        
        Private dcX815_LM40c13_Man As DataColumn
        
        Private dcX815_LM2 As DataColumn
        
        Private dcX815_Filler03 As DataColumn
        
        Private dcX815_Filler04 As DataColumn
        
        Private dcX815_Filler05 As DataColumn
        
        Private dcX815_Filler06 As DataColumn
        
        Private dcX815_LM40c14_Man As DataColumn
        
        Private dcX815_LM40c15_Man As DataColumn
        
        Private dcX815_LM40c16_Man As DataColumn
        
        Private dcX815_LM40c17_Man As DataColumn
        
        Private dcX815_LM40c18_Man As DataColumn
        
        Private dcX815_LM40c19_Man As DataColumn
        
        Private dcX815_LM40c20_Man As DataColumn
        
        Private dcX815_LM40c21_Man As DataColumn
        
        Private dcX815_LM40c22_Man As DataColumn
        
        Private dcX815_LM40c23_Man As DataColumn
        
        ''' <summary>
        ''' Friend makes this constructor usable only from the same assembly, so outside code cannot
        ''' create the table directly.
        ''' </summary>
        Friend Sub New()
            ' The base constructor receives the fixed table name "X815LM" before any columns
            ' exist.
            MyBase.New("X815LM")
            ' InitClass runs only after the base table is built, because it works on this
            ' instance.
            Me.InitClass
            ' Sets the base NomeDatabase property to an empty string for this table.
            MyBase.NomeDatabase = ""
            ' Sets the base OrdineAggiornamento property to 0 for this table.
            MyBase.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' Builds a new table named after the passed table. Its columns and rows are not copied
        ''' here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only table.TableName is read from the argument. Passing Nothing throws
            ' NullReferenceException before the base settings below are assigned.
            MyBase.New(table.TableName)
            ' Same base settings as the parameterless constructor, so the two paths differ only in
            ' where the name comes from.
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub
        
    End Class
    
End Class

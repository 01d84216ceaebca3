' Defines typed accessors for the X807AC1 row and the column setup of the X808AC2 table inside the
' partial dsTmpTraPF dataset. Every row property reads its cell through the owning table's column
' object and turns a database null into a type default: a zero Date, False, an empty string or a
' zero Decimal. Writing that same default stores DBNull, so defaults and nulls behave as one value
' in both directions. The string setters also cut values to a fixed length before storing. The
' X808AC2 table keeps one DataColumn field per column, filled by InitVars through lookups by
' column name, so InitVars can only bind columns that already exist in the table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase

    Partial Public Class X807AC1Row
        Inherits DataRow

        ''' <summary>
        ''' The getter converts the cell with CType; a DBNull cell cannot become a Date and raises
        ''' InvalidCastException, which is caught to return the zero Date (01/01/0001 00:00:00).
        ''' Only that exception is caught, so any other failure while reading the row still
        ''' propagates.
        ''' </summary>
        Public Property X807_ImpDal() As Date
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date()
                End Try
            End Get
            Set(ByVal value As Date)
                ' The zero Date is the null sentinel: assigning it writes DBNull instead of a real
                ' date, so reading the cell back returns the zero Date again through the catch
                ' above.
                If value = New Date() Then
                    Me(Me.dtX807AC1.X807_ImpDalColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_ImpDalColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as X807_ImpDal: DBNull reads as the zero Date, and writing the
        ''' zero Date stores DBNull.
        ''' </summary>
        Public Property X807_ImpAl() As Date
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    Return New Date()
                End Try
            End Get
            Set(ByVal value As Date)
                If value = New Date() Then
                    Me(Me.dtX807AC1.X807_ImpAlColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_ImpAlColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell fails the Boolean conversion and reads as False, so an unset flag and a
        ''' False flag cannot be told apart from this property.
        ''' </summary>
        Public Property X807_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False is never stored as a value; it is written as DBNull, and only True reaches
                ' the column as a real Boolean.
                If value = False Then
                    Me(Me.dtX807AC1.X807_SimulazioneColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_SimulazioneColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' DBNull cannot be converted to String, so a null cell lands in the catch and reads as an
        ''' empty string.
        ''' </summary>
        Public Property X807_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, a Nothing string compares equal to "", so both Nothing and the
                ' empty string are stored as DBNull here.
                If value = "" Then
                    Me(Me.dtX807AC1.X807_TipoDichColumn) = Convert.DBNull
                Else
                    ' Left keeps at most the first character, so "AB" is stored as "A"; a value
                    ' already one character long or shorter is stored unchanged.
                    Me(Me.dtX807AC1.X807_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X807_CodFisC() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_CodFisCColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_CodFisCColumn) = Convert.DBNull
                Else
                    ' Values are cut to 16 characters, so a 20-character input keeps only its
                    ' first 16 characters and the last 4 are silently dropped.
                    Me(Me.dtX807AC1.X807_CodFisCColumn) = Left(value, 16)
                End If
            End Set
        End Property

        Public Property X807_Denominazione() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_DenominazioneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_DenominazioneColumn) = Convert.DBNull
                Else
                    ' A 50-character name is stored as its first 40 characters; no error is raised
                    ' when text is cut.
                    Me(Me.dtX807AC1.X807_DenominazioneColumn) = Left(value, 40)
                End If
            End Set
        End Property

        Public Property X807_AC2_CodCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_CodComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_CodComColumn) = Convert.DBNull
                Else
                    ' Cut to 4 characters; X807_AC2_Foglio, X807_AC2_PartC2 and X807_AC2_SubAlt
                    ' use the same limit, while X807_AC2_PartC1 allows 5.
                    Me(Me.dtX807AC1.X807_AC2_CodComColumn) = Left(value, 4)
                End If
            End Set
        End Property

        Public Property X807_AC2_FlagLoc() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_FlagLocColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_FlagLocColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_FlagLocColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X807_AC2_Comune() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_ComuneColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_ComuneColumn) = Convert.DBNull
                Else
                    ' Cut to 35 characters before storing, following the same empty-to-DBNull rule
                    ' as the other string properties.
                    Me(Me.dtX807AC1.X807_AC2_ComuneColumn) = Left(value, 35)
                End If
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell fails the Decimal conversion and reads as 0.
        ''' </summary>
        Public Property X807_AC2_TerUrb() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_TerUrbColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is the null sentinel for this amount, so an actual value of 0 is stored as
                ' DBNull and reads back as 0, while any nonzero value, negative ones included, is
                ' stored as given.
                If value = New Decimal() Then
                    Me(Me.dtX807AC1.X807_AC2_TerUrbColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_TerUrbColumn) = value
                End If
            End Set
        End Property

        Public Property X807_AC2_UrbCom() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_UrbComColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_UrbComColumn) = Convert.DBNull
                Else
                    ' Cut to 3 characters, so "ABCD" is stored as "ABC".
                    Me(Me.dtX807AC1.X807_AC2_UrbComColumn) = Left(value, 3)
                End If
            End Set
        End Property

        Public Property X807_AC2_Foglio() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_FoglioColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_FoglioColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_FoglioColumn) = Left(value, 4)
                End If
            End Set
        End Property

        Public Property X807_AC2_PartC1() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_PartC1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_PartC1Column) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_PartC1Column) = Left(value, 5)
                End If
            End Set
        End Property

        Public Property X807_AC2_PartC2() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_PartC2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_PartC2Column) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_PartC2Column) = Left(value, 4)
                End If
            End Set
        End Property

        Public Property X807_AC2_SubAlt() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC2_SubAltColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC2_SubAltColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC2_SubAltColumn) = Left(value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Follows the same zero-Date rule as X807_ImpDal: writing the zero Date clears the cell to
        ''' DBNull.
        ''' </summary>
        Public Property X807_AC3_AccData() As Date
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC3_AccDataColumn), Date)
                Catch e As InvalidCastException
                    Return New Date()
                End Try
            End Get
            Set(ByVal value As Date)
                If value = New Date() Then
                    Me(Me.dtX807AC1.X807_AC3_AccDataColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807AC1.X807_AC3_AccDataColumn) = value
                End If
            End Set
        End Property

        Public Property X807_AC3_AccNum() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC3_AccNumColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC3_AccNumColumn) = Convert.DBNull
                Else
                    ' Cut to 9 characters before storing.
                    Me(Me.dtX807AC1.X807_AC3_AccNumColumn) = Left(value, 9)
                End If
            End Set
        End Property

        Public Property X807_AC3_AccCodPro() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC3_AccCodProColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC3_AccCodProColumn) = Convert.DBNull
                Else
                    ' Cut to 2 characters, so any longer input keeps only its first two
                    ' characters.
                    Me(Me.dtX807AC1.X807_AC3_AccCodProColumn) = Left(value, 2)
                End If
            End Set
        End Property

        Public Property X807_AC3_AccDesPro() As String
            Get
                Try
                    Return CType(Me(Me.dtX807AC1.X807_AC3_AccDesProColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX807AC1.X807_AC3_AccDesProColumn) = Convert.DBNull
                Else
                    ' Cut to 28 characters; this is the last string limit of the row, and like the
                    ' others it truncates without warning.
                    Me(Me.dtX807AC1.X807_AC3_AccDesProColumn) = Left(value, 28)
                End If
            End Set
        End Property
    End Class

    <DebuggerStepThrough()> _
    Partial Public Class X808AC2DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches the DataColumn for one column of X808AC2, so accessors can reach a
        ''' column directly instead of looking it up by name each time; the fields stay Nothing
        ''' until InitVars runs.
        ''' </summary>
        Private dcX808_DB7402023TCO As DataColumn

        Private dcX808_FLAG As DataColumn

        Private dcX808_Chiave As DataColumn

        Private dcX808_CodFis As DataColumn

        Private dcX808_SubIns As DataColumn

        Private dcX808_ImpDal As DataColumn

        Private dcX808_ImpAl As DataColumn

        Private dcX808_Simulazione As DataColumn

        Private dcX808_TipoDich As DataColumn

        Private dcX808_CodFisC As DataColumn

        Private dcX808_CodFisF As DataColumn

        Private dcX808_Cognome As DataColumn

        Private dcX808_Nome As DataColumn

        Private dcX808_Sesso As DataColumn

        Private dcX808_DatNas As DataColumn

        Private dcX808_CodComNas As DataColumn

        Private dcX808_ComNas As DataColumn

        Private dcX808_ProNas As DataColumn

        Private dcX808_ImpAcq As DataColumn

        Private dcX808_CodEst As DataColumn

        ''' <summary>
        ''' Builds the table under the fixed name "X808AC2" and then sets NomeDatabase to an empty
        ''' string and OrdineAggiornamento to 0 on the base table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X808AC2")
            ' InitClass runs before the two base properties are assigned, so anything it sets on
            ' those properties is replaced by the values below.
            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; InitClass is not called here, so no columns are
        ''' created and the other table's rows and columns are not copied by this constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Binds every dc field by looking up its column name in this table's Columns collection. A
        ''' name that is not present gives Nothing rather than an error, so the method must run
        ''' after the columns exist, and it should be called again whenever the column set is
        ''' replaced.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcX808_DB7402023TCO = Me.Columns("X808_DB7402023TCO")
            Me.dcX808_FLAG = Me.Columns("X808_FLAG")
            Me.dcX808_Chiave = Me.Columns("X808_Chiave")
            Me.dcX808_CodFis = Me.Columns("X808_CodFis")
            Me.dcX808_SubIns = Me.Columns("X808_SubIns")
            Me.dcX808_ImpDal = Me.Columns("X808_ImpDal")
            Me.dcX808_ImpAl = Me.Columns("X808_ImpAl")
            Me.dcX808_Simulazione = Me.Columns("X808_Simulazione")
            Me.dcX808_TipoDich = Me.Columns("X808_TipoDich")
            Me.dcX808_CodFisC = Me.Columns("X808_CodFisC")
            Me.dcX808_CodFisF = Me.Columns("X808_CodFisF")
            Me.dcX808_Cognome = Me.Columns("X808_Cognome")
            Me.dcX808_Nome = Me.Columns("X808_Nome")
            Me.dcX808_Sesso = Me.Columns("X808_Sesso")
            Me.dcX808_DatNas = Me.Columns("X808_DatNas")
            Me.dcX808_CodComNas = Me.Columns("X808_CodComNas")
            Me.dcX808_ComNas = Me.Columns("X808_ComNas")
            Me.dcX808_ProNas = Me.Columns("X808_ProNas")
            Me.dcX808_ImpAcq = Me.Columns("X808_ImpAcq")
            Me.dcX808_CodEst = Me.Columns("X808_CodEst")
        End Sub

    End Class

End Class

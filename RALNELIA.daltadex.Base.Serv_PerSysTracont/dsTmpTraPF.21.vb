' Holds part of a typed DataSet: a row class that exposes its columns as typed properties, and a
' table class that keeps references to its columns. Each property getter reads a value from the
' row and turns a database null into an empty or default value. Each setter does the reverse,
' turning an empty or default value into a database null, and it cuts strings to a fixed maximum
' length before storing them. The table class gets its column references by name in InitVars. That
' method must run after the columns exist, because the cached fields stay Nothing until it does.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTmpTraPF
	Inherits DataSetBase

    Partial Public Class X808AC2Row
        Inherits DataRow

        ''' <summary>
        ''' Maps a string column that is capped at 16 characters. The other string properties below
        ''' use this same read and write pattern with different caps.
        ''' </summary>
        Public Property X808_CodFisF() As String
            Get
                Try
                    ' When the cell holds DBNull, CType to String throws InvalidCastException. The
                    ' catch below is what turns a null cell into an empty string, so callers never
                    ' see DBNull from this getter.
                    Return CType(Me(Me.dtX808AC2.X808_CodFisFColumn), String)
                Catch e As InvalidCastException
                    ' Null and empty are not told apart on read: a stored DBNull and a stored
                    ' empty string both come back as "".
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB, comparing Nothing to "" with = gives True, so both Nothing and the empty
                ' string reach this branch and are stored as DBNull. An empty string is therefore
                ' never written to the cell.
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_CodFisFColumn) = System.Convert.DBNull
                Else
                    ' Left returns the whole string if it is shorter than the limit. A
                    ' 20-character value keeps only its first 16 characters, while a 10-character
                    ' value is stored as it is. Longer input is cut off silently rather than
                    ' rejected.
                    Me(Me.dtX808AC2.X808_CodFisFColumn) = Left(Value, 16)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same null/empty mapping as the property above, with a 40-character cap.
        ''' </summary>
        Public Property X808_Cognome() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_CognomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_CognomeColumn) = System.Convert.DBNull
                Else
                    ' For example, setting a 45-character string stores only its first 40
                    ' characters, and reading it back returns those 40.
                    Me(Me.dtX808AC2.X808_CognomeColumn) = Left(Value, 40)
                End If
            End Set
        End Property
        Public Property X808_Nome() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_NomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_NomeColumn) = System.Convert.DBNull
                Else
                    ' The cap here is 18 characters, so any input longer than that loses its tail
                    ' without warning.
                    Me(Me.dtX808AC2.X808_NomeColumn) = Left(Value, 18)
                End If
            End Set
        End Property
        Public Property X808_Sesso() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_SessoColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_SessoColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so "MX" is stored as "M". A single
                    ' non-empty character passes through unchanged.
                    Me(Me.dtX808AC2.X808_SessoColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' For a date column, the zero-tick DateTime (New Date(0)) stands for null in both
        ''' directions, just as "" does for the string properties.
        ''' </summary>
        Public Property X808_DatNas() As System.DateTime
            Get
                Try
                    ' A null cell makes this cast throw InvalidCastException, and the catch turns
                    ' that into the zero-tick date.
                    Return CType(Me(Me.dtX808AC2.X808_DatNasColumn), System.DateTime)
                Catch e As InvalidCastException
                    ' New Date(0) has zero ticks, which is DateTime.MinValue. Callers must compare
                    ' against that value to find a missing date.
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As System.DateTime)
                ' Assigning the zero-tick date clears the cell to DBNull, so that exact date can
                ' never be stored as a real value. Any other date is stored unchanged.
                If (Value = New Date(0)) Then
                    Me(Me.dtX808AC2.X808_DatNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808AC2.X808_DatNasColumn) = Value
                End If
            End Set
        End Property
        Public Property X808_CodComNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_CodComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_CodComNasColumn) = System.Convert.DBNull
                Else
                    ' The cap is 4 characters, so a 6-character input keeps only its first 4
                    ' characters.
                    Me(Me.dtX808AC2.X808_CodComNasColumn) = Left(Value, 4)
                End If
            End Set
        End Property
        Public Property X808_ComNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_ComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_ComNasColumn) = System.Convert.DBNull
                Else
                    ' The cap here is 28 characters.
                    Me(Me.dtX808AC2.X808_ComNasColumn) = Left(Value, 28)
                End If
            End Set
        End Property
        Public Property X808_ProNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_ProNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_ProNasColumn) = System.Convert.DBNull
                Else
                    ' The cap here is 2 characters.
                    Me(Me.dtX808AC2.X808_ProNasColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' In this decimal property, zero takes the place of null, following the same pattern as
        ''' the date property.
        ''' </summary>
        Public Property X808_ImpAcq() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_ImpAcqColumn), Decimal)
                Catch e As InvalidCastException
                    ' New Decimal() has the value 0, so a null cell reads back as 0.
                    Return New Decimal()
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A value of 0 is stored as DBNull rather than as a numeric zero, so writing 0 and
                ' reading it back goes 0 to DBNull to 0. Any nonzero amount, negative ones
                ' included, is stored as given.
                If (Value = 0) Then
                    Me(Me.dtX808AC2.X808_ImpAcqColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX808AC2.X808_ImpAcqColumn) = Value
                End If
            End Set
        End Property
        Public Property X808_CodEst() As String
            Get
                Try
                    Return CType(Me(Me.dtX808AC2.X808_CodEstColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX808AC2.X808_CodEstColumn) = System.Convert.DBNull
                Else
                    ' The cap is 3 characters. As with the other string properties, an empty input
                    ' becomes DBNull before any truncation happens.
                    Me(Me.dtX808AC2.X808_CodEstColumn) = Left(Value, 3)
                End If
            End Set
        End Property
	End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class X810ECDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each of these fields caches one DataColumn from the table's Columns collection. They
        ''' stay Nothing until InitVars assigns them.
        ''' </summary>
        Private dcX810_DB7402023TCO As DataColumn
        Private dcX810_FLAG As DataColumn
        Private dcX810_Chiave As DataColumn
        Private dcX810_CodFis As DataColumn
        Private dcX810_SubIns As DataColumn
        Private dcX810_ImpDal As DataColumn
        Private dcX810_ImpAl As DataColumn
        Private dcX810_Simulazione As DataColumn
        Private dcX810_TipoDich As DataColumn
        Private dcX810_EC1_Bar As DataColumn
        Private dcX810_EC2_Bar As DataColumn
        Private dcX810_EC3_Bar As DataColumn
        Private dcX810_EC4_Bar As DataColumn
        Private dcX810_EC5_Bar As DataColumn
        Private dcX810_EC6_Bar As DataColumn
        Private dcX810_EC1_EccPreg As DataColumn
        Private dcX810_EC1_Dec As DataColumn
        Private dcX810_EC1_ValCiv As DataColumn
        Private dcX810_EC1_ValFis As DataColumn
        Private dcX810_EC2_EccPreg As DataColumn
        Private dcX810_EC2_Dec As DataColumn
        Private dcX810_EC2_ValCiv As DataColumn
        Private dcX810_EC2_ValFis As DataColumn
        Private dcX810_EC3_EccPreg As DataColumn
        Private dcX810_EC3_Dec As DataColumn
        Private dcX810_EC3_ValCiv As DataColumn
        Private dcX810_EC3_ValFis As DataColumn
        Private dcX810_EC4_EccPreg As DataColumn
        Private dcX810_EC4_Dec As DataColumn
        Private dcX810_EC4_ValCiv As DataColumn
        Private dcX810_EC4_ValFis As DataColumn
        Private dcX810_EC5_EccPreg As DataColumn
        Private dcX810_EC5_Dec As DataColumn
        Private dcX810_EC5_ValCiv As DataColumn
        Private dcX810_EC5_ValFis As DataColumn
        Private dcX810_EC6_EccPreg As DataColumn
        Private dcX810_EC6_Dec As DataColumn
        Private dcX810_EC6_ValCiv As DataColumn
        Private dcX810_EC6_ValFis As DataColumn
        Private dcX810_EC8_Bar As DataColumn
        Private dcX810_EC9_Bar As DataColumn
        Private dcX810_EC10_Bar As DataColumn
        Private dcX810_EC11_Bar As DataColumn
        Private dcX810_EC8_EccPreg As DataColumn
        Private dcX810_EC8_Dec As DataColumn
        Private dcX810_EC8_Man As DataColumn
        Private dcX810_EC8_ValFis As DataColumn
        Private dcX810_EC9_EccPreg As DataColumn
        Private dcX810_EC9_Dec As DataColumn
        Private dcX810_EC9_Man As DataColumn
        Private dcX810_EC9_ValFis As DataColumn
        Private dcX810_EC10_EccPreg As DataColumn
        Private dcX810_EC10_Dec As DataColumn
        Private dcX810_EC10_Man As DataColumn
        Private dcX810_EC10_ValFis As DataColumn
        Private dcX810_EC11_EccPreg As DataColumn
        Private dcX810_EC11_Dec As DataColumn
        Private dcX810_EC11_Man As DataColumn
        Private dcX810_EC11_ValFis As DataColumn
        Private dcX810_EC13_Bar As DataColumn
        Private dcX810_EC14_Bar As DataColumn
        Private dcX810_EC15_Bar As DataColumn
        Private dcX810_EC16_Bar As DataColumn
        Private dcX810_EC17_Bar As DataColumn
        Private dcX810_EC13_EccPreg As DataColumn
        Private dcX810_EC13_Dec As DataColumn
        Private dcX810_EC13_Man As DataColumn
        Private dcX810_EC13_ValFis As DataColumn
        Private dcX810_EC14_EccPreg As DataColumn
        Private dcX810_EC14_Dec As DataColumn
        Private dcX810_EC14_Man As DataColumn
        Private dcX810_EC14_ValFis As DataColumn
        Private dcX810_EC15_EccPreg As DataColumn
        Private dcX810_EC15_Dec As DataColumn
        Private dcX810_EC15_Man As DataColumn
        Private dcX810_EC15_ValFis As DataColumn
        Private dcX810_EC16_EccPreg As DataColumn
        Private dcX810_EC16_Dec As DataColumn
        Private dcX810_EC16_Man As DataColumn
        Private dcX810_EC16_ValFis As DataColumn
        Private dcX810_EC17_EccPreg As DataColumn
        Private dcX810_EC17_Dec As DataColumn
        Private dcX810_EC17_Man As DataColumn
        Private dcX810_EC17_ValFis As DataColumn

        ''' <summary>
        ''' Creates the table under the fixed name "X810EC". InitClass runs before NomeDatabase and
        ''' OrdineAggiornamento are set to empty and zero.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X810EC")
            ' InitClass runs here, and only this constructor calls it. The other constructor never
            ' calls it.
            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Builds a table that only copies the TableName of the given table. No columns or rows are
        ''' taken from it, and InitClass is not called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is passed to the base constructor, so any columns the caller needs
            ' must be added before InitVars is run.
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks up each column by name and stores it in its field. DataColumnCollection returns
        ''' Nothing for a name it does not hold, so a missing column leaves its field Nothing
        ''' instead of throwing. Call this again whenever the Columns collection is replaced.
        ''' </summary>
        Friend Sub InitVars()
            ' Every lookup uses the column's name as a string. If a column is renamed, this string
            ' and the column definition must change together, or the field will be left Nothing.
            Me.dcX810_DB7402023TCO = MyBase.Columns("X810_DB7402023TCO")
            Me.dcX810_FLAG = MyBase.Columns("X810_FLAG")
            Me.dcX810_Chiave = MyBase.Columns("X810_Chiave")
            Me.dcX810_CodFis = MyBase.Columns("X810_CodFis")
            Me.dcX810_SubIns = MyBase.Columns("X810_SubIns")
            Me.dcX810_ImpDal = MyBase.Columns("X810_ImpDal")
            Me.dcX810_ImpAl = MyBase.Columns("X810_ImpAl")
            Me.dcX810_Simulazione = MyBase.Columns("X810_Simulazione")
            Me.dcX810_TipoDich = MyBase.Columns("X810_TipoDich")
            ' The Bar columns for groups 1 to 6 are looked up together first, and then the four
            ' columns of each group follow. The order of assignment does not affect the result,
            ' because each lookup is independent.
            Me.dcX810_EC1_Bar = MyBase.Columns("X810_EC1_Bar")
            Me.dcX810_EC2_Bar = MyBase.Columns("X810_EC2_Bar")
            Me.dcX810_EC3_Bar = MyBase.Columns("X810_EC3_Bar")
            Me.dcX810_EC4_Bar = MyBase.Columns("X810_EC4_Bar")
            Me.dcX810_EC5_Bar = MyBase.Columns("X810_EC5_Bar")
            Me.dcX810_EC6_Bar = MyBase.Columns("X810_EC6_Bar")
            Me.dcX810_EC1_EccPreg = MyBase.Columns("X810_EC1_EccPreg")
            Me.dcX810_EC1_Dec = MyBase.Columns("X810_EC1_Dec")
            Me.dcX810_EC1_ValCiv = MyBase.Columns("X810_EC1_ValCiv")
            Me.dcX810_EC1_ValFis = MyBase.Columns("X810_EC1_ValFis")
            Me.dcX810_EC2_EccPreg = MyBase.Columns("X810_EC2_EccPreg")
            Me.dcX810_EC2_Dec = MyBase.Columns("X810_EC2_Dec")
            Me.dcX810_EC2_ValCiv = MyBase.Columns("X810_EC2_ValCiv")
            Me.dcX810_EC2_ValFis = MyBase.Columns("X810_EC2_ValFis")
            Me.dcX810_EC3_EccPreg = MyBase.Columns("X810_EC3_EccPreg")
            Me.dcX810_EC3_Dec = MyBase.Columns("X810_EC3_Dec")
            Me.dcX810_EC3_ValCiv = MyBase.Columns("X810_EC3_ValCiv")
            Me.dcX810_EC3_ValFis = MyBase.Columns("X810_EC3_ValFis")
            Me.dcX810_EC4_EccPreg = MyBase.Columns("X810_EC4_EccPreg")
            Me.dcX810_EC4_Dec = MyBase.Columns("X810_EC4_Dec")
            Me.dcX810_EC4_ValCiv = MyBase.Columns("X810_EC4_ValCiv")
            Me.dcX810_EC4_ValFis = MyBase.Columns("X810_EC4_ValFis")
            Me.dcX810_EC5_EccPreg = MyBase.Columns("X810_EC5_EccPreg")
            Me.dcX810_EC5_Dec = MyBase.Columns("X810_EC5_Dec")
            Me.dcX810_EC5_ValCiv = MyBase.Columns("X810_EC5_ValCiv")
            Me.dcX810_EC5_ValFis = MyBase.Columns("X810_EC5_ValFis")
            Me.dcX810_EC6_EccPreg = MyBase.Columns("X810_EC6_EccPreg")
            Me.dcX810_EC6_Dec = MyBase.Columns("X810_EC6_Dec")
            Me.dcX810_EC6_ValCiv = MyBase.Columns("X810_EC6_ValCiv")
            Me.dcX810_EC6_ValFis = MyBase.Columns("X810_EC6_ValFis")
            ' From group 8 on, each group has a Man column in place of ValCiv. Groups 8 to 11 have
            ' the pattern Bar, EccPreg, Dec, Man, ValFis.
            Me.dcX810_EC8_Bar = MyBase.Columns("X810_EC8_Bar")
            Me.dcX810_EC9_Bar = MyBase.Columns("X810_EC9_Bar")
            Me.dcX810_EC10_Bar = MyBase.Columns("X810_EC10_Bar")
            Me.dcX810_EC11_Bar = MyBase.Columns("X810_EC11_Bar")
            Me.dcX810_EC8_EccPreg = MyBase.Columns("X810_EC8_EccPreg")
            Me.dcX810_EC8_Dec = MyBase.Columns("X810_EC8_Dec")
            Me.dcX810_EC8_Man = MyBase.Columns("X810_EC8_Man")
            Me.dcX810_EC8_ValFis = MyBase.Columns("X810_EC8_ValFis")
            Me.dcX810_EC9_EccPreg = MyBase.Columns("X810_EC9_EccPreg")
            Me.dcX810_EC9_Dec = MyBase.Columns("X810_EC9_Dec")
            Me.dcX810_EC9_Man = MyBase.Columns("X810_EC9_Man")
            Me.dcX810_EC9_ValFis = MyBase.Columns("X810_EC9_ValFis")
            Me.dcX810_EC10_EccPreg = MyBase.Columns("X810_EC10_EccPreg")
            Me.dcX810_EC10_Dec = MyBase.Columns("X810_EC10_Dec")
            Me.dcX810_EC10_Man = MyBase.Columns("X810_EC10_Man")
            Me.dcX810_EC10_ValFis = MyBase.Columns("X810_EC10_ValFis")
            Me.dcX810_EC11_EccPreg = MyBase.Columns("X810_EC11_EccPreg")
            Me.dcX810_EC11_Dec = MyBase.Columns("X810_EC11_Dec")
            Me.dcX810_EC11_Man = MyBase.Columns("X810_EC11_Man")
            Me.dcX810_EC11_ValFis = MyBase.Columns("X810_EC11_ValFis")
            ' Groups 13 to 17 use the same column pattern as groups 8 to 11. Group numbers 7 and
            ' 12 do not appear in any column name.
            Me.dcX810_EC13_Bar = MyBase.Columns("X810_EC13_Bar")
            Me.dcX810_EC14_Bar = MyBase.Columns("X810_EC14_Bar")
            Me.dcX810_EC15_Bar = MyBase.Columns("X810_EC15_Bar")
            Me.dcX810_EC16_Bar = MyBase.Columns("X810_EC16_Bar")
            Me.dcX810_EC17_Bar = MyBase.Columns("X810_EC17_Bar")
            Me.dcX810_EC13_EccPreg = MyBase.Columns("X810_EC13_EccPreg")
            Me.dcX810_EC13_Dec = MyBase.Columns("X810_EC13_Dec")
            Me.dcX810_EC13_Man = MyBase.Columns("X810_EC13_Man")
            Me.dcX810_EC13_ValFis = MyBase.Columns("X810_EC13_ValFis")
            Me.dcX810_EC14_EccPreg = MyBase.Columns("X810_EC14_EccPreg")
            Me.dcX810_EC14_Dec = MyBase.Columns("X810_EC14_Dec")
            Me.dcX810_EC14_Man = MyBase.Columns("X810_EC14_Man")
            Me.dcX810_EC14_ValFis = MyBase.Columns("X810_EC14_ValFis")
            Me.dcX810_EC15_EccPreg = MyBase.Columns("X810_EC15_EccPreg")
            Me.dcX810_EC15_Dec = MyBase.Columns("X810_EC15_Dec")
            Me.dcX810_EC15_Man = MyBase.Columns("X810_EC15_Man")
            Me.dcX810_EC15_ValFis = MyBase.Columns("X810_EC15_ValFis")
            Me.dcX810_EC16_EccPreg = MyBase.Columns("X810_EC16_EccPreg")
            Me.dcX810_EC16_Dec = MyBase.Columns("X810_EC16_Dec")
            Me.dcX810_EC16_Man = MyBase.Columns("X810_EC16_Man")
            Me.dcX810_EC16_ValFis = MyBase.Columns("X810_EC16_ValFis")
            Me.dcX810_EC17_EccPreg = MyBase.Columns("X810_EC17_EccPreg")
            Me.dcX810_EC17_Dec = MyBase.Columns("X810_EC17_Dec")
            Me.dcX810_EC17_Man = MyBase.Columns("X810_EC17_Man")
            ' This is the last lookup. After it, every cached field holds either the matching
            ' column or Nothing, depending on which names the table defines.
            Me.dcX810_EC17_ValFis = MyBase.Columns("X810_EC17_ValFis")
        End Sub

    End Class
End Class

' Typed accessors for the _F24_003 row of the dsTraVer_Dichiarazione dataset. Each property reads
' or writes one column of the underlying row through helper methods inherited from DataRowBase.
' Every getter passes two things to its helper: the cell value fetched by the row's default
' indexer, and the column's name. Every setter passes the current cell, the new value and the
' column name to SetField, so conversion and change handling live in those shared helpers rather
' than here. Most Long and Decimal columns come in pairs: a read/write property that reads with
' the flag False, and a read-only overload that forwards a caller-supplied bolNegative instead.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' In this part Filler003 appears only in its flag-taking, read-only form, with no setter
        ''' beside it. The caller decides which flag reaches GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Filler003(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is taken from dtF24_003 twice: once to index the row and once
                ' for its ColumnName. The two arguments therefore always refer to the same column,
                ' and a column renamed in the table definition changes both together.
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler003Column), Me.dtF24_003.Filler003Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB allows this parameterless property to share its name with the read-only
        ''' Filler004(bolNegative) below, because their parameter lists differ. Writing
        ''' row.Filler004 binds to this one, while row.Filler004(True) binds to the overload.
        ''' </summary>
        Public Property Filler004 As Long
            Get
                ' The flag is hard-coded to False. As a result, row.Filler004 and
                ' row.Filler004(False) make the identical GetFieldlong call and return the same
                ' value.
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler004Column), Me.dtF24_003.Filler004Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField takes its arguments in this order: current cell, new value, column
                ' name. The getters instead put the name second and the flag last. Keep each order
                ' when adding a column, since both string and object arguments would still compile
                ' if swapped.
                Me.SetField(Of Long)(Me(Me.dtF24_003.Filler004Column), value, Me.dtF24_003.Filler004Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so assigning Filler004 always goes through the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property Filler004(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler004Column), Me.dtF24_003.Filler004Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler005 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler005Column), Me.dtF24_003.Filler005Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Of Long fixes the generic argument. A value assigned to Filler005 therefore
                ' reaches SetField already typed as Long, whatever numeric type the caller started
                ' from.
                Me.SetField(Of Long)(Me(Me.dtF24_003.Filler005Column), value, Me.dtF24_003.Filler005Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler005(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is the only way to ask for the bolNegative behaviour on Filler005.
                ' The plain getter above never passes True.
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler005Column), Me.dtF24_003.Filler005Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Annota As String
            Get
                ' String getters take no flag. How a null or DBNull cell is turned into the
                ' returned String is decided inside GetFieldString, not in this accessor.
                Return Me.GetFieldString(Me(Me.dtF24_003.AnnotaColumn), Me.dtF24_003.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing passes Nothing through to SetField(Of String) unchanged.
                ' Whether that is stored as an empty or null cell is up to the helper.
                Me.SetField(Of String)(Me(Me.dtF24_003.AnnotaColumn), value, Me.dtF24_003.AnnotaColumn.ColumnName)
            End Set
        End Property

        Public Property TipoTrib As String
            Get
                ' TipoTrib is a plain string column. It has no overload and no validation here, so
                ' any text, including an empty string, is passed through as given.
                Return Me.GetFieldString(Me(Me.dtF24_003.TipoTribColumn), Me.dtF24_003.TipoTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.TipoTribColumn), value, Me.dtF24_003.TipoTribColumn.ColumnName)
            End Set
        End Property

        Public Property Filler006 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler006Column), Me.dtF24_003.Filler006Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Filler006 follows the same pattern as Filler004 and Filler005: this setter
                ' writes the Long, and reads default to the False flag.
                Me.SetField(Of Long)(Me(Me.dtF24_003.Filler006Column), value, Me.dtF24_003.Filler006Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler006(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler006Column), Me.dtF24_003.Filler006Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler1 is a Short column read through GetFieldShort. That helper is called without a
        ''' bolNegative argument, so Short columns get a single read/write property and no flag
        ''' overload.
        ''' </summary>
        Public Property Filler1 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_003.Filler1Column), Me.dtF24_003.Filler1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value arrives as a Short, so anything outside the Short range must be
                ' narrowed by the caller before assignment.
                Me.SetField(Of Short)(Me(Me.dtF24_003.Filler1Column), value, Me.dtF24_003.Filler1Column.ColumnName)
            End Set
        End Property

        Public Property CodEnte As String
            Get
                ' CodEnte and the other code and position fields that follow are all plain string
                ' columns with identical get/set shape. Only the column they address differs.
                Return Me.GetFieldString(Me(Me.dtF24_003.CodEnteColumn), Me.dtF24_003.CodEnteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.CodEnteColumn), value, Me.dtF24_003.CodEnteColumn.ColumnName)
            End Set
        End Property

        Public Property SedeIna As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.SedeInaColumn), Me.dtF24_003.SedeInaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.SedeInaColumn), value, Me.dtF24_003.SedeInaColumn.ColumnName)
            End Set
        End Property

        Public Property Pos1Ina As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.Pos1InaColumn), Me.dtF24_003.Pos1InaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.Pos1InaColumn), value, Me.dtF24_003.Pos1InaColumn.ColumnName)
            End Set
        End Property

        Public Property Pos2Ina As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.Pos2InaColumn), Me.dtF24_003.Pos2InaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.Pos2InaColumn), value, Me.dtF24_003.Pos2InaColumn.ColumnName)
            End Set
        End Property

        Public Property NumIna As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.NumInaColumn), Me.dtF24_003.NumInaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.NumInaColumn), value, Me.dtF24_003.NumInaColumn.ColumnName)
            End Set
        End Property

        Public Property CodEnp As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.CodEnpColumn), Me.dtF24_003.CodEnpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.CodEnpColumn), value, Me.dtF24_003.CodEnpColumn.ColumnName)
            End Set
        End Property

        Public Property SedeEnp As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.SedeEnpColumn), Me.dtF24_003.SedeEnpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.SedeEnpColumn), value, Me.dtF24_003.SedeEnpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodPosEnp is the last of the run of string columns. The Decimal amounts begin after it.
        ''' </summary>
        Public Property CodPosEnp As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.CodPosEnpColumn), Me.dtF24_003.CodPosEnpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.CodPosEnpColumn), value, Me.dtF24_003.CodPosEnpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The E_ amount columns are Decimal and are read through GetFieldDec. Each one is paired
        ''' exactly like the Long fillers: a read/write property plus a read-only overload taking
        ''' the flag.
        ''' </summary>
        Public Property E_CreTot As Decimal
            Get
                ' Reading E_CreTot gives the same result as E_CreTot(False). Code that needs the
                ' other treatment must call the indexed form explicitly.
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreTotColumn), Me.dtF24_003.E_CreTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CreTotColumn), value, Me.dtF24_003.E_CreTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_CreTot(True) reads the same cell as the plain property and differs only in the flag
        ''' handed to GetFieldDec. The effect of the flag on the returned amount is defined there.
        ''' </summary>
        Public ReadOnly Property E_CreTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreTotColumn), Me.dtF24_003.E_CreTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_CrePreUti As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CrePreUtiColumn), Me.dtF24_003.E_CrePreUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' As with the other Decimal setters, the value is passed as-is. Any rounding or
                ' scale handling belongs to SetField or the column definition, not to this
                ' property.
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CrePreUtiColumn), value, Me.dtF24_003.E_CrePreUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_CrePreUti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CrePreUtiColumn), Me.dtF24_003.E_CrePreUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_CreUti As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreUtiColumn), Me.dtF24_003.E_CreUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CreUtiColumn), value, Me.dtF24_003.E_CreUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_CreUti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreUtiColumn), Me.dtF24_003.E_CreUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_Rimborso has the same pair of accessors as the other E_ amounts. No relation between
        ''' it and the credit columns is computed or checked here, so the totals are only as
        ''' consistent as the values callers store.
        ''' </summary>
        Public Property E_Rimborso As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_RimborsoColumn), Me.dtF24_003.E_RimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_RimborsoColumn), value, Me.dtF24_003.E_RimborsoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_Rimborso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_RimborsoColumn), Me.dtF24_003.E_RimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_CreDisp As Decimal
            Get
                ' E_CreDisp is stored, not derived. Changing E_CreTot or E_CreUti does not update
                ' it, and each amount must be set on its own.
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreDispColumn), Me.dtF24_003.E_CreDispColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CreDispColumn), value, Me.dtF24_003.E_CreDispColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_CreDisp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreDispColumn), Me.dtF24_003.E_CreDispColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_CreRes As Decimal
            Get
                ' E_CreRes is likewise read and written directly through its own column,
                ' independent of the other amounts.
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreResColumn), Me.dtF24_003.E_CreResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CreResColumn), value, Me.dtF24_003.E_CreResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_CreRes(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreResColumn), Me.dtF24_003.E_CreResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IniPerImp and FinPerImp are held as strings. These accessors do no date parsing and no
        ''' start-before-end check, so any ordering between them has to be enforced by callers.
        ''' </summary>
        Public Property IniPerImp As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.IniPerImpColumn), Me.dtF24_003.IniPerImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.IniPerImpColumn), value, Me.dtF24_003.IniPerImpColumn.ColumnName)
            End Set
        End Property

        Public Property FinPerImp As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.FinPerImpColumn), Me.dtF24_003.FinPerImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.FinPerImpColumn), value, Me.dtF24_003.FinPerImpColumn.ColumnName)
            End Set
        End Property

        Public Property SoloIVS As String
            Get
                ' SoloIVS is a string column, not a Boolean. Whatever values it takes are
                ' interpreted by the code that reads it.
                Return Me.GetFieldString(Me(Me.dtF24_003.SoloIVSColumn), Me.dtF24_003.SoloIVSColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.SoloIVSColumn), value, Me.dtF24_003.SoloIVSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_Matr is the second Short column. Like Filler1, it has no flag overload and is read
        ''' through GetFieldShort.
        ''' </summary>
        Public Property Calc_Matr As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtF24_003.Calc_MatrColumn), Me.dtF24_003.Calc_MatrColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me(Me.dtF24_003.Calc_MatrColumn), value, Me.dtF24_003.Calc_MatrColumn.ColumnName)
            End Set
        End Property

        Public Property NumOrdCol As String
            Get
                Return Me.GetFieldString(Me(Me.dtF24_003.NumOrdColColumn), Me.dtF24_003.NumOrdColColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.NumOrdColColumn), value, Me.dtF24_003.NumOrdColColumn.ColumnName)
            End Set
        End Property

        Public Property RataInps As String
            Get
                ' RataInps is another plain string column with no overload.
                Return Me.GetFieldString(Me(Me.dtF24_003.RataInpsColumn), Me.dtF24_003.RataInpsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtF24_003.RataInpsColumn), value, Me.dtF24_003.RataInpsColumn.ColumnName)
            End Set
        End Property

        Public Property Filler007 As Long
            Get
                ' Filler007 and Filler008 repeat the Long pairing of Filler004 to Filler006: this
                ' getter passes False, and the overload below forwards the caller's flag.
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler007Column), Me.dtF24_003.Filler007Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtF24_003.Filler007Column), value, Me.dtF24_003.Filler007Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler007(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler007Column), Me.dtF24_003.Filler007Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler008 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler008Column), Me.dtF24_003.Filler008Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtF24_003.Filler008Column), value, Me.dtF24_003.Filler008Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this read-only form lets the caller pass True for Filler008. The setter lives on
        ''' the parameterless property above.
        ''' </summary>
        Public ReadOnly Property Filler008(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtF24_003.Filler008Column), Me.dtF24_003.Filler008Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_CreDisUni As Decimal
            Get
                ' E_CreDisUni is the last Decimal pair in the row. Its plain getter passes False
                ' to GetFieldDec, like every other plain E_ getter in this class.
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreDisUniColumn), Me.dtF24_003.E_CreDisUniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dtF24_003.E_CreDisUniColumn), value, Me.dtF24_003.E_CreDisUniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like each read-only overload in this class, it forwards bolNegative unchanged and adds
        ''' no logic of its own. Any difference between the True and False results comes solely from
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property E_CreDisUni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtF24_003.E_CreDisUniColumn), Me.dtF24_003.E_CreDisUniColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class

' Named, typed access to single columns of an _IVA_001Row, grouped into Inc3, Inc4 and Inc5 blocks
' that repeat the same set of fields with a different suffix. Every getter reads its cell through
' the DataRow indexer and passes the raw object and the column name to GetFieldString, or
' GetFieldShort for the one Short property. The getter returns that result. Every setter passes
' the current cell and the new value to SetField, then assigns var back to the cell. No property
' keeps state of its own: the row's cells are the only storage, so the properties can be called in
' any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_001Row
        Inherits DataRowBase

#Region "Inc3"

        ''' All properties here follow one pattern: fetch the raw column value, pass it to a base
        ''' row helper with the column's name, then store the variable back into the same column
        ''' (a getter does so only when the value no longer matches the cell).
        ''' New fields should keep this pattern so every value goes through the same helpers.
        ''' </summary>
        Public Property ComResInc3() As String
            Get
                ' The indexer takes the DataColumn object, not its name, so there is no lookup by
                ' name, and the indexer rejects a column from another table. An empty cell comes
                ' back as DBNull.Value, never Nothing, so what an empty cell reads as is up to
                ' GetFieldString.
                Dim var As Object = Me(dtIVA_001.ComResInc3Column)
                ' Assigning to the property name sets the return value without leaving the getter,
                ' so the write-back check on the next line still runs.
                ComResInc3 = GetFieldString(var, dtIVA_001.ComResInc3Column.ColumnName)
                ' A read writes only on a change. The variable is assigned back through the
                ' DataRow indexer only if it no longer matches the cell after the helper call, so
                ' the table's ColumnChanging and ColumnChanged events do not fire on a plain read.
                If Not Object.Equals(Me(dtIVA_001.ComResInc3Column), var) Then Me(dtIVA_001.ComResInc3Column) = var
            End Get
            Set(ByVal Value As String)
                ' The current cell is read before SetField runs, so the helper sees both the old
                ' content and the new Value. Reading a cell of a deleted row throws, so on such a
                ' row this setter fails here, before SetField is reached, just as the getter does.
                Dim var As Object = Me(dtIVA_001.ComResInc3Column)
                ' Whatever var holds after this call is what the next line stores, so any change
                ' SetField makes to var is what reaches the row.
                SetField(var, Value, dtIVA_001.ComResInc3Column.ColumnName)
                ' This assignment has no equality check, unlike the getter's write-back, so every
                ' set goes through the indexer and the table's column validation and change
                ' handling, whatever the old value was.
                Me(dtIVA_001.ComResInc3Column) = var
            End Set
        End Property

        ''' <summary>
        ''' Each property names the same column object three times in its getter and three times in
        ''' its setter. If one of those references points at a different column, two fields are
        ''' silently cross-wired with no error, so all six must match.
        ''' </summary>
        Public Property ProResInc3() As String
            Get
                Dim var As Object = Me(dtIVA_001.ProResInc3Column)
                ProResInc3 = GetFieldString(var, dtIVA_001.ProResInc3Column.ColumnName)
                ' Object.Equals is used because either side may be DBNull.Value or a boxed value.
                ' It returns True for two DBNull.Value references and compares strings by content.
                ' For example, a cell holding "AB" and a var holding an equal "AB" cause no write.
                If Not Object.Equals(Me(dtIVA_001.ProResInc3Column), var) Then Me(dtIVA_001.ProResInc3Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.ProResInc3Column)
                ' The helper gets only the column name, while the indexer calls use the column
                ' object. Both come from ProResInc3Column, so they stay in step if the column is
                ' renamed.
                SetField(var, Value, dtIVA_001.ProResInc3Column.ColumnName)
                Me(dtIVA_001.ProResInc3Column) = var
            End Set
        End Property

        ''' <summary>
        ''' A value that is set and then read passes first through SetField and then through
        ''' GetFieldString, so any conversion either helper applies shows up on that round trip.
        ''' </summary>
        Public Property IndResInc3() As String
            Get
                Dim var As Object = Me(dtIVA_001.IndResInc3Column)
                IndResInc3 = GetFieldString(var, dtIVA_001.IndResInc3Column.ColumnName)
                ' A write-back during a read changes the row like any other edit: an Unchanged row
                ' becomes Modified, and a read-only column throws here. Both happen only when var
                ' no longer equals the cell.
                If Not Object.Equals(Me(dtIVA_001.IndResInc3Column), var) Then Me(dtIVA_001.IndResInc3Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.IndResInc3Column)
                SetField(var, Value, dtIVA_001.IndResInc3Column.ColumnName)
                ' Assigning var back is the only step that changes the row; SetField on its own
                ' touches only the local variable passed to it.
                Me(dtIVA_001.IndResInc3Column) = var
            End Set
        End Property

        ''' <summary>
        ''' The property is declared String, so callers always receive text from GetFieldString,
        ''' whatever DataType the column itself has. Callers needing another type convert it
        ''' themselves.
        ''' </summary>
        Public Property CapResInc3() As String
            Get
                Dim var As Object = Me(dtIVA_001.CapResInc3Column)
                CapResInc3 = GetFieldString(var, dtIVA_001.CapResInc3Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CapResInc3Column), var) Then Me(dtIVA_001.CapResInc3Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CapResInc3Column)
                SetField(var, Value, dtIVA_001.CapResInc3Column.ColumnName)
                Me(dtIVA_001.CapResInc3Column) = var
            End Set
        End Property

        Public Property TelefonoInc3() As String
            Get
                Dim var As Object = Me(dtIVA_001.TelefonoInc3Column)
                ' The result is assigned to the property name instead of using Return. Execution
                ' continues to the write-back check below, and the assigned value is what the
                ' getter returns when it ends.
                TelefonoInc3 = GetFieldString(var, dtIVA_001.TelefonoInc3Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.TelefonoInc3Column), var) Then Me(dtIVA_001.TelefonoInc3Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.TelefonoInc3Column)
                SetField(var, Value, dtIVA_001.TelefonoInc3Column.ColumnName)
                Me(dtIVA_001.TelefonoInc3Column) = var
            End Set
        End Property
#End Region

#Region "Inc4"

        ''' <summary>
        ''' The Inc4 and Inc5 blocks use the same property names apart from the suffix. When a block
        ''' is copied for another suffix, the name assigned inside the getter must change too. For
        ''' example, a line CodAnaInc4 = ... left inside a CodAnaInc5 getter still compiles, but it
        ''' calls the CodAnaInc4 setter, which writes into CodAnaInc4Column, and CodAnaInc5 then
        ''' returns Nothing.
        ''' </summary>
        Public Property CodAnaInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodAnaInc4Column)
                CodAnaInc4 = GetFieldString(var, dtIVA_001.CodAnaInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodAnaInc4Column), var) Then Me(dtIVA_001.CodAnaInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodAnaInc4Column)
                SetField(var, Value, dtIVA_001.CodAnaInc4Column.ColumnName)
                Me(dtIVA_001.CodAnaInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' Each property touches exactly one column, and no accessor here sets a neighbouring
        ''' field. Any pairing between fields, such as DatVarCarInc4 with OraVarCarInc4, is left to
        ''' the callers.
        ''' </summary>
        Public Property DatVarCarInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatVarCarInc4Column)
                DatVarCarInc4 = GetFieldString(var, dtIVA_001.DatVarCarInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatVarCarInc4Column), var) Then Me(dtIVA_001.DatVarCarInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatVarCarInc4Column)
                SetField(var, Value, dtIVA_001.DatVarCarInc4Column.ColumnName)
                Me(dtIVA_001.DatVarCarInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' OraVarCarInc4 follows the same read, convert and conditional write-back sequence. The
        ''' conditional write-back means reading it on an Unchanged row leaves the row Unchanged
        ''' unless the helper changed var.
        ''' </summary>
        Public Property OraVarCarInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.OraVarCarInc4Column)
                OraVarCarInc4 = GetFieldString(var, dtIVA_001.OraVarCarInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.OraVarCarInc4Column), var) Then Me(dtIVA_001.OraVarCarInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.OraVarCarInc4Column)
                SetField(var, Value, dtIVA_001.OraVarCarInc4Column.ColumnName)
                Me(dtIVA_001.OraVarCarInc4Column) = var
            End Set
        End Property

        Public Property DatVarAnaInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatVarAnaInc4Column)
                DatVarAnaInc4 = GetFieldString(var, dtIVA_001.DatVarAnaInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatVarAnaInc4Column), var) Then Me(dtIVA_001.DatVarAnaInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatVarAnaInc4Column)
                SetField(var, Value, dtIVA_001.DatVarAnaInc4Column.ColumnName)
                Me(dtIVA_001.DatVarAnaInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' The setter below always writes, even when SetField leaves var equal to the old cell.
        ''' Callers that need to avoid touching an unchanged row should compare with the getter
        ''' before setting.
        ''' </summary>
        Public Property OraVarAnaInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.OraVarAnaInc4Column)
                OraVarAnaInc4 = GetFieldString(var, dtIVA_001.OraVarAnaInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.OraVarAnaInc4Column), var) Then Me(dtIVA_001.OraVarAnaInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.OraVarAnaInc4Column)
                SetField(var, Value, dtIVA_001.OraVarAnaInc4Column.ColumnName)
                Me(dtIVA_001.OraVarAnaInc4Column) = var
            End Set
        End Property

        Public Property CodFisInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodFisInc4Column)
                CodFisInc4 = GetFieldString(var, dtIVA_001.CodFisInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodFisInc4Column), var) Then Me(dtIVA_001.CodFisInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodFisInc4Column)
                SetField(var, Value, dtIVA_001.CodFisInc4Column.ColumnName)
                Me(dtIVA_001.CodFisInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' Name-like fields such as CognomeInc4 and NomeInc4 are plain String columns here. Any
        ''' trimming, casing or length limit lives in the helpers or the column definition, not in
        ''' these accessors.
        ''' </summary>
        Public Property CognomeInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CognomeInc4Column)
                CognomeInc4 = GetFieldString(var, dtIVA_001.CognomeInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CognomeInc4Column), var) Then Me(dtIVA_001.CognomeInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CognomeInc4Column)
                SetField(var, Value, dtIVA_001.CognomeInc4Column.ColumnName)
                Me(dtIVA_001.CognomeInc4Column) = var
            End Set
        End Property

        Public Property NomeInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.NomeInc4Column)
                NomeInc4 = GetFieldString(var, dtIVA_001.NomeInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.NomeInc4Column), var) Then Me(dtIVA_001.NomeInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.NomeInc4Column)
                SetField(var, Value, dtIVA_001.NomeInc4Column.ColumnName)
                Me(dtIVA_001.NomeInc4Column) = var
            End Set
        End Property

        Public Property SessoInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.SessoInc4Column)
                SessoInc4 = GetFieldString(var, dtIVA_001.SessoInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.SessoInc4Column), var) Then Me(dtIVA_001.SessoInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.SessoInc4Column)
                SetField(var, Value, dtIVA_001.SessoInc4Column.ColumnName)
                Me(dtIVA_001.SessoInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' DatNasInc4 is typed String like its neighbours, so this accessor does no parsing or
        ''' range check beyond what GetFieldString and SetField do.
        ''' </summary>
        Public Property DatNasInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatNasInc4Column)
                DatNasInc4 = GetFieldString(var, dtIVA_001.DatNasInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatNasInc4Column), var) Then Me(dtIVA_001.DatNasInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatNasInc4Column)
                SetField(var, Value, dtIVA_001.DatNasInc4Column.ColumnName)
                Me(dtIVA_001.DatNasInc4Column) = var
            End Set
        End Property

        Public Property CodComNasInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodComNasInc4Column)
                CodComNasInc4 = GetFieldString(var, dtIVA_001.CodComNasInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodComNasInc4Column), var) Then Me(dtIVA_001.CodComNasInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodComNasInc4Column)
                SetField(var, Value, dtIVA_001.CodComNasInc4Column.ColumnName)
                Me(dtIVA_001.CodComNasInc4Column) = var
            End Set
        End Property

        Public Property ComNasInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.ComNasInc4Column)
                ComNasInc4 = GetFieldString(var, dtIVA_001.ComNasInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.ComNasInc4Column), var) Then Me(dtIVA_001.ComNasInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.ComNasInc4Column)
                SetField(var, Value, dtIVA_001.ComNasInc4Column.ColumnName)
                Me(dtIVA_001.ComNasInc4Column) = var
            End Set
        End Property

        Public Property ProNasInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.ProNasInc4Column)
                ProNasInc4 = GetFieldString(var, dtIVA_001.ProNasInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.ProNasInc4Column), var) Then Me(dtIVA_001.ProNasInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.ProNasInc4Column)
                SetField(var, Value, dtIVA_001.ProNasInc4Column.ColumnName)
                Me(dtIVA_001.ProNasInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' TipoSoggInc4 is the only property here typed Short, so it is read through GetFieldShort
        ''' rather than GetFieldString. Its setter passes a Short into the same SetField name used
        ''' by the String setters.
        ''' </summary>
        Public Property TipoSoggInc4() As Short
            Get
                Dim var As Object = Me(dtIVA_001.TipoSoggInc4Column)
                ' Because GetFieldShort returns a Short, the property can only yield values from
                ' -32768 to 32767. What an empty (DBNull) cell becomes is decided inside the
                ' helper.
                TipoSoggInc4 = GetFieldShort(var, dtIVA_001.TipoSoggInc4Column.ColumnName)
                ' Object.Equals on boxed numbers defers to the type's own Equals, which matches
                ' only the same type. A cell holding Short 3 and a var still holding Short 3
                ' compare True, so nothing is written. If var had become an Integer 3, the compare
                ' would be False and the getter would assign it back.
                If Not Object.Equals(Me(dtIVA_001.TipoSoggInc4Column), var) Then Me(dtIVA_001.TipoSoggInc4Column) = var
            End Get
            Set(ByVal Value As Short)
                Dim var As Object = Me(dtIVA_001.TipoSoggInc4Column)
                ' The same SetField name serves this Short setter and the String setters, so any
                ' handling that depends on the value's type has to happen inside SetField.
                SetField(var, Value, dtIVA_001.TipoSoggInc4Column.ColumnName)
                Me(dtIVA_001.TipoSoggInc4Column) = var
            End Set
        End Property

        Public Property CodComResInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodComResInc4Column)
                CodComResInc4 = GetFieldString(var, dtIVA_001.CodComResInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodComResInc4Column), var) Then Me(dtIVA_001.CodComResInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodComResInc4Column)
                SetField(var, Value, dtIVA_001.CodComResInc4Column.ColumnName)
                Me(dtIVA_001.CodComResInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' From here on, the Inc4 fields repeat the ComRes, ProRes, IndRes, CapRes and Telefono
        ''' pattern of Inc3, one column each, with no link between the blocks.
        ''' </summary>
        Public Property ComResInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.ComResInc4Column)
                ComResInc4 = GetFieldString(var, dtIVA_001.ComResInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.ComResInc4Column), var) Then Me(dtIVA_001.ComResInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.ComResInc4Column)
                SetField(var, Value, dtIVA_001.ComResInc4Column.ColumnName)
                Me(dtIVA_001.ComResInc4Column) = var
            End Set
        End Property

        Public Property ProResInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.ProResInc4Column)
                ProResInc4 = GetFieldString(var, dtIVA_001.ProResInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.ProResInc4Column), var) Then Me(dtIVA_001.ProResInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.ProResInc4Column)
                SetField(var, Value, dtIVA_001.ProResInc4Column.ColumnName)
                Me(dtIVA_001.ProResInc4Column) = var
            End Set
        End Property

        Public Property IndResInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.IndResInc4Column)
                IndResInc4 = GetFieldString(var, dtIVA_001.IndResInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.IndResInc4Column), var) Then Me(dtIVA_001.IndResInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.IndResInc4Column)
                SetField(var, Value, dtIVA_001.IndResInc4Column.ColumnName)
                Me(dtIVA_001.IndResInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' CapResInc4 and CapResInc3 are separate columns; setting one never updates the other.
        ''' </summary>
        Public Property CapResInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.CapResInc4Column)
                CapResInc4 = GetFieldString(var, dtIVA_001.CapResInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CapResInc4Column), var) Then Me(dtIVA_001.CapResInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CapResInc4Column)
                SetField(var, Value, dtIVA_001.CapResInc4Column.ColumnName)
                Me(dtIVA_001.CapResInc4Column) = var
            End Set
        End Property

        ''' <summary>
        ''' TelefonoInc4 closes the Inc4 block. Like every other property here, both accessors read
        ''' the cell first, so on a deleted row they throw before any helper runs.
        ''' </summary>
        Public Property TelefonoInc4() As String
            Get
                Dim var As Object = Me(dtIVA_001.TelefonoInc4Column)
                TelefonoInc4 = GetFieldString(var, dtIVA_001.TelefonoInc4Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.TelefonoInc4Column), var) Then Me(dtIVA_001.TelefonoInc4Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.TelefonoInc4Column)
                SetField(var, Value, dtIVA_001.TelefonoInc4Column.ColumnName)
                Me(dtIVA_001.TelefonoInc4Column) = var
            End Set
        End Property

#End Region

#Region "Inc5"

        ''' <summary>
        ''' The Inc5 block repeats the Inc4 field names in the same order with the suffix 5, each
        ''' bound to its own Inc5 column object.
        ''' </summary>
        Public Property CodAnaInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodAnaInc5Column)
                CodAnaInc5 = GetFieldString(var, dtIVA_001.CodAnaInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodAnaInc5Column), var) Then Me(dtIVA_001.CodAnaInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodAnaInc5Column)
                SetField(var, Value, dtIVA_001.CodAnaInc5Column.ColumnName)
                Me(dtIVA_001.CodAnaInc5Column) = var
            End Set
        End Property

        ''' <summary>
        ''' The getter's return value comes only from GetFieldString. The write-back on the
        ''' following lines affects the row, not what is returned.
        ''' </summary>
        Public Property DatVarCarInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatVarCarInc5Column)
                DatVarCarInc5 = GetFieldString(var, dtIVA_001.DatVarCarInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatVarCarInc5Column), var) Then Me(dtIVA_001.DatVarCarInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatVarCarInc5Column)
                SetField(var, Value, dtIVA_001.DatVarCarInc5Column.ColumnName)
                Me(dtIVA_001.DatVarCarInc5Column) = var
            End Set
        End Property

        Public Property OraVarCarInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.OraVarCarInc5Column)
                OraVarCarInc5 = GetFieldString(var, dtIVA_001.OraVarCarInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.OraVarCarInc5Column), var) Then Me(dtIVA_001.OraVarCarInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.OraVarCarInc5Column)
                SetField(var, Value, dtIVA_001.OraVarCarInc5Column.ColumnName)
                Me(dtIVA_001.OraVarCarInc5Column) = var
            End Set
        End Property

        Public Property DatVarAnaInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatVarAnaInc5Column)
                DatVarAnaInc5 = GetFieldString(var, dtIVA_001.DatVarAnaInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatVarAnaInc5Column), var) Then Me(dtIVA_001.DatVarAnaInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatVarAnaInc5Column)
                SetField(var, Value, dtIVA_001.DatVarAnaInc5Column.ColumnName)
                Me(dtIVA_001.DatVarAnaInc5Column) = var
            End Set
        End Property

        Public Property OraVarAnaInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.OraVarAnaInc5Column)
                OraVarAnaInc5 = GetFieldString(var, dtIVA_001.OraVarAnaInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.OraVarAnaInc5Column), var) Then Me(dtIVA_001.OraVarAnaInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.OraVarAnaInc5Column)
                SetField(var, Value, dtIVA_001.OraVarAnaInc5Column.ColumnName)
                Me(dtIVA_001.OraVarAnaInc5Column) = var
            End Set
        End Property

        ''' <summary>
        ''' CodFisInc5 stores only what SetField leaves in var. No format check is done in this
        ''' accessor itself.
        ''' </summary>
        Public Property CodFisInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodFisInc5Column)
                CodFisInc5 = GetFieldString(var, dtIVA_001.CodFisInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodFisInc5Column), var) Then Me(dtIVA_001.CodFisInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodFisInc5Column)
                SetField(var, Value, dtIVA_001.CodFisInc5Column.ColumnName)
                Me(dtIVA_001.CodFisInc5Column) = var
            End Set
        End Property

        Public Property CognomeInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.CognomeInc5Column)
                CognomeInc5 = GetFieldString(var, dtIVA_001.CognomeInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CognomeInc5Column), var) Then Me(dtIVA_001.CognomeInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CognomeInc5Column)
                SetField(var, Value, dtIVA_001.CognomeInc5Column.ColumnName)
                Me(dtIVA_001.CognomeInc5Column) = var
            End Set
        End Property

        Public Property NomeInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.NomeInc5Column)
                NomeInc5 = GetFieldString(var, dtIVA_001.NomeInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.NomeInc5Column), var) Then Me(dtIVA_001.NomeInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.NomeInc5Column)
                SetField(var, Value, dtIVA_001.NomeInc5Column.ColumnName)
                Me(dtIVA_001.NomeInc5Column) = var
            End Set
        End Property

        ''' <summary>
        ''' A single text column; the accessors do not restrict which strings it may hold.
        ''' </summary>
        Public Property SessoInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.SessoInc5Column)
                SessoInc5 = GetFieldString(var, dtIVA_001.SessoInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.SessoInc5Column), var) Then Me(dtIVA_001.SessoInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.SessoInc5Column)
                SetField(var, Value, dtIVA_001.SessoInc5Column.ColumnName)
                Me(dtIVA_001.SessoInc5Column) = var
            End Set
        End Property

        Public Property DatNasInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.DatNasInc5Column)
                DatNasInc5 = GetFieldString(var, dtIVA_001.DatNasInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.DatNasInc5Column), var) Then Me(dtIVA_001.DatNasInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.DatNasInc5Column)
                SetField(var, Value, dtIVA_001.DatNasInc5Column.ColumnName)
                Me(dtIVA_001.DatNasInc5Column) = var
            End Set
        End Property

        ''' <summary>
        ''' CodComNasInc5 follows the same two-step pattern as the rest: read the cell into var,
        ''' then let the helper decide both the returned value and whether the row is written.
        ''' </summary>
        Public Property CodComNasInc5() As String
            Get
                Dim var As Object = Me(dtIVA_001.CodComNasInc5Column)
                CodComNasInc5 = GetFieldString(var, dtIVA_001.CodComNasInc5Column.ColumnName)
                If Not Object.Equals(Me(dtIVA_001.CodComNasInc5Column), var) Then Me(dtIVA_001.CodComNasInc5Column) = var
            End Get
            Set(ByVal Value As String)
                Dim var As Object = Me(dtIVA_001.CodComNasInc5Column)
                SetField(var, Value, dtIVA_001.CodComNasInc5Column.ColumnName)
                ' As in every setter here, this unconditional write is what makes SetField's
                ' result visible in the row and to any bound consumers of the table.
                Me(dtIVA_001.CodComNasInc5Column) = var
            End Set
        End Property

#End Region

    End Class

End Class

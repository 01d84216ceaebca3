Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_015
    Inherits DataSetBase
    Partial Public Class _740_015Row
        Inherits DataRowBase
        ''' <summary>
        ''' Amount properties come in pairs. This one always reads with the sign option set to
        ''' False. The overload taking bolNegative passes the caller's choice through to
        ''' GetFieldlong. Both read the same column, so E19Costi returns the same as
        ''' E19Costi(False).
        ''' </summary>
        Public Property E19Costi As Long
            Get
                ' The getter looks the cell up with the row's DataColumn indexer, which yields the
                ' stored value as an Object. It passes that to GetFieldlong along with the
                ' column's name and the sign option False. Any conversion of the Object to Long
                ' happens inside GetFieldlong, not in this property.
                Return MyBase.GetFieldlong(Me(dt740_015.E19CostiColumn), dt740_015.E19CostiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives the cell's current value, the new value and the column name,
                ' in that order. Nothing in this setter checks or changes the value, so every
                ' Long, negatives and zero included, is handed on as given.
                MyBase.SetField(Of Long)(Me(dt740_015.E19CostiColumn), value, dt740_015.E19CostiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only because the sign option exists only on the read path. Writes always go through
        ''' the parameterless property, whose setter takes no sign option.
        ''' </summary>
        Public ReadOnly Property E19Costi(ByVal bolNegative As Boolean) As Long
            Get
                ' This does the same lookup as the parameterless getter, and only the third
                ' argument differs. E19Costi(True) and E19Costi therefore read the same cell and
                ' can differ only through what GetFieldlong does with the flag.
                Return MyBase.GetFieldlong(Me(dt740_015.E19CostiColumn), dt740_015.E19CostiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E19Div has the same getter, setter and sign-option overload as E19Costi, against its own
        ''' column. Changing one pair does not touch the other's cell.
        ''' </summary>
        Public Property E19Div As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19DivColumn), dt740_015.E19DivColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The write goes only to the E19Div column. No total or related amount in this
                ' class is updated as a side effect, so a caller that keeps other figures in step
                ' must set them separately.
                MyBase.SetField(Of Long)(Me(dt740_015.E19DivColumn), value, dt740_015.E19DivColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller holding the sign choice in a variable can pass it here instead of choosing
        ''' between this overload and the plain property. E19Div(False) returns what E19Div returns.
        ''' </summary>
        Public ReadOnly Property E19Div(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19DivColumn), dt740_015.E19DivColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Flags and day counts are Short and are read through GetFieldShort, which takes no sign
        ''' option, so they have no bolNegative overload.
        ''' </summary>
        Public Property E19Flag As Short
            Get
                ' GetFieldShort gets only the cell value and the column name, two arguments where
                ' the Long reads take three.
                Return MyBase.GetFieldShort(Me(dt740_015.E19FlagColumn), dt740_015.E19FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The parameter is Short, so a caller holding an Integer must narrow it first.
                ' VB's conversion raises OverflowException outside -32768 to 32767. Within that
                ' range any value is stored, with no restriction to particular flag codes.
                MyBase.SetField(Of Short)(Me(dt740_015.E19FlagColumn), value, dt740_015.E19FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' E19c1 to E19c4 are four separate Long columns with the paired layout. Each setter writes
        ''' one column, and no code here relates them to one another or to E19Costi or E19Div.
        ''' </summary>
        Public Property E19c1 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c1Column), dt740_015.E19c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' As with the other amount setters, no range or sign check is applied before
                ' SetField.
                MyBase.SetField(Of Long)(Me(dt740_015.E19c1Column), value, dt740_015.E19c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19c1(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell as E19c1, and the sign option is the only input that
                ' can change the result.
                Return MyBase.GetFieldlong(Me(dt740_015.E19c1Column), dt740_015.E19c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E19c2 repeats the E19c1 pattern against its own column. Reading or writing it has no
        ''' effect on the neighbouring c-columns.
        ''' </summary>
        Public Property E19c2 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c2Column), dt740_015.E19c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E19c2Column), value, dt740_015.E19c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c2Column), dt740_015.E19c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E19c3 repeats the same paired layout. The parameterless form reads with False, and the
        ''' overload forwards the caller's flag.
        ''' </summary>
        Public Property E19c3 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c3Column), dt740_015.E19c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E19c3Column), value, dt740_015.E19c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c3Column), dt740_015.E19c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E19c4 is the last of the four c-columns and keeps the same layout. Its setter, like the
        ''' others, passes the current cell value, the new value and the column name.
        ''' </summary>
        Public Property E19c4 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c4Column), dt740_015.E19c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E19c4Column), value, dt740_015.E19c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E19c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E19c4Column), dt740_015.E19c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Document code limited to 0, 1 or 2 on write only. The getter applies no check, so a
        ''' value placed in the column by other means is returned as it is.
        ''' </summary>
        Public Property DocRic As Short
            Get
                ' The read applies none of the 0, 1, 2 restriction that the setter enforces. Code
                ' that relies on the range must therefore not assume the stored value passed
                ' through this setter.
                Return MyBase.GetFieldShort(Me(dt740_015.DocRicColumn), dt740_015.DocRicColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The substring test acts as an exact match here. A Short prints only digits with
                ' an optional leading minus, and no such text other than "0", "1" or "2" occurs in
                ' "0|1|2". For example 12 gives "12" and -1 gives "-1", and neither is found in
                ' the string.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value is only reported in a message box. No exception is raised
                    ' and the column keeps its previous value, so a caller cannot tell from the
                    ' assignment that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DocRic della tabella 740_015", value.ToString))
                Else
                    ' Reached only for 0, 1 or 2.
                    MyBase.SetField(Of Short)(Me(dt740_015.DocRicColumn), value, dt740_015.DocRicColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' E20 uses the same paired layout. The getter passes the fixed False, and the overload
        ''' passes the caller's flag to GetFieldlong for the same cell.
        ''' </summary>
        Public Property E20 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E20Column), dt740_015.E20Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Any Long is written unchanged, with no link to the E19 or E21 amounts.
                MyBase.SetField(Of Long)(Me(dt740_015.E20Column), value, dt740_015.E20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E20Column), dt740_015.E20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E21Estero, E21DiCui, E21Esodati, E21Agev and E21 are five independent columns. Each
        ''' setter writes only its own cell, and no comparison between them is made when any one is
        ''' assigned.
        ''' </summary>
        Public Property E21Estero As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21EsteroColumn), dt740_015.E21EsteroColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E21EsteroColumn), value, dt740_015.E21EsteroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21Estero(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21EsteroColumn), dt740_015.E21EsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E21DiCui has its own column. Setting E21Estero does not change it, and setting it does
        ''' not change E21Estero.
        ''' </summary>
        Public Property E21DiCui As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21DiCuiColumn), dt740_015.E21DiCuiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E21DiCuiColumn), value, dt740_015.E21DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21DiCuiColumn), dt740_015.E21DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E21Esodati follows the same getter, setter and overload arrangement as the other E21
        ''' amounts.
        ''' </summary>
        Public Property E21Esodati As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21EsodatiColumn), dt740_015.E21EsodatiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E21EsodatiColumn), value, dt740_015.E21EsodatiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21Esodati(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21EsodatiColumn), dt740_015.E21EsodatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E21Agev follows the same arrangement. Its overload with bolNegative False returns the
        ''' same as the plain property.
        ''' </summary>
        Public Property E21Agev As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21AgevColumn), dt740_015.E21AgevColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E21AgevColumn), value, dt740_015.E21AgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21Agev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21AgevColumn), dt740_015.E21AgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property E21 As Long
            Get
                ' E21 is read from its own stored column and is not computed here from the
                ' E21-prefixed amounts above. A caller that changes those and wants E21 to reflect
                ' them must set E21 explicitly.
                Return MyBase.GetFieldlong(Me(dt740_015.E21Column), dt740_015.E21Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E21Column), value, dt740_015.E21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E21Column), dt740_015.E21Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E23 is an ordinary paired amount. It reads with False by default, and the overload
        ''' forwards the caller's sign option.
        ''' </summary>
        Public Property E23 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E23Column), dt740_015.E23Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E23Column), value, dt740_015.E23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E23(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E23Column), dt740_015.E23Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E24 is the same pattern against its own column.
        ''' </summary>
        Public Property E24 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E24Column), dt740_015.E24Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E24Column), value, dt740_015.E24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E24Column), dt740_015.E24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E25_Flag has its own column, separate from the E25 amount. Setting either one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Property E25_Flag As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_015.E25_FlagColumn), dt740_015.E25_FlagColumn.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(Of Short)(Me(dt740_015.E25_FlagColumn), value, dt740_015.E25_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property E25 As Long
            Get
                ' The amount is read with the sign option False like the other plain getters.
                ' Whatever value E25_Flag holds has no influence on this read.
                Return MyBase.GetFieldlong(Me(dt740_015.E25Column), dt740_015.E25Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing the amount does not consult or update E25_Flag.
                MyBase.SetField(Of Long)(Me(dt740_015.E25Column), value, dt740_015.E25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E25(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same E25 cell as the plain getter, with the caller's sign option.
                Return MyBase.GetFieldlong(Me(dt740_015.E25Column), dt740_015.E25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Typed Long like the amounts, so it also gets a sign-option overload.
        ''' </summary>
        Public Property E26CUCausale As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E26CUCausaleColumn), dt740_015.E26CUCausaleColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E26CUCausaleColumn), value, dt740_015.E26CUCausaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E26CUCausale(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E26CUCausaleColumn), dt740_015.E26CUCausaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property E26AltreRit As Long
            Get
                ' E26AltreRit keeps the paired layout against its own column.
                Return MyBase.GetFieldlong(Me(dt740_015.E26AltreRitColumn), dt740_015.E26AltreRitColumn.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E26AltreRitColumn), value, dt740_015.E26AltreRitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E26AltreRit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E26AltreRitColumn), dt740_015.E26AltreRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E26 is its own stored column. It is not derived from E26CUCausale or E26AltreRit here,
        ''' so keeping it in step with them is left to the caller.
        ''' </summary>
        Public Property E26 As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_015.E26Column), dt740_015.E26Column.ColumnName, False)
            End Get
            Set(value As Long)
                MyBase.SetField(Of Long)(Me(dt740_015.E26Column), value, dt740_015.E26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E26(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell as the plain E26 getter, and only the sign option passed to
                ' GetFieldlong differs.
                Return MyBase.GetFieldlong(Me(dt740_015.E26Column), dt740_015.E26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Day counts come in numbered groups. C_GGPeriodo_n and C_GGAnnoSol_n each have their own
        ''' column and are set independently, with no range check and no check of one against the
        ''' other.
        ''' </summary>
        Public Property C_GGPeriodo_1 As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_015.C_GGPeriodo_1Column), dt740_015.C_GGPeriodo_1Column.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(Of Short)(Me(dt740_015.C_GGPeriodo_1Column), value, dt740_015.C_GGPeriodo_1Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_1 As Short
            Get
                ' This reads the C_GGAnnoSol_1 cell through GetFieldShort, independent of the
                ' value in C_GGPeriodo_1.
                Return MyBase.GetFieldShort(Me(dt740_015.C_GGAnnoSol_1Column), dt740_015.C_GGAnnoSol_1Column.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(Of Short)(Me(dt740_015.C_GGAnnoSol_1Column), value, dt740_015.C_GGAnnoSol_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The second group repeats the first with its own _2 columns. A caller filling a group
        ''' sets each member separately and in any order, since neither setter reads the other.
        ''' </summary>
        Public Property C_GGPeriodo_2 As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_015.C_GGPeriodo_2Column), dt740_015.C_GGPeriodo_2Column.ColumnName)
            End Get
            Set(value As Short)
                MyBase.SetField(Of Short)(Me(dt740_015.C_GGPeriodo_2Column), value, dt740_015.C_GGPeriodo_2Column.ColumnName)
            End Set
        End Property
        Public Property C_GGAnnoSol_2 As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_015.C_GGAnnoSol_2Column), dt740_015.C_GGAnnoSol_2Column.ColumnName)
            End Get
            Set(value As Short)
                ' Zero and negative values are stored as given, because the Short parameter type
                ' is the only limit on the value.
                MyBase.SetField(Of Short)(Me(dt740_015.C_GGAnnoSol_2Column), value, dt740_015.C_GGAnnoSol_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' C_GGPeriodo_3 follows the same Short getter and setter pattern as the first two groups.
        ''' </summary>
        Public Property C_GGPeriodo_3 As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_015.C_GGPeriodo_3Column), dt740_015.C_GGPeriodo_3Column.ColumnName)
            End Get
            Set(value As Short)
                ' The value goes straight to SetField with the current cell value and column name.
                ' No other day-count column is read or changed.
                MyBase.SetField(Of Short)(Me(dt740_015.C_GGPeriodo_3Column), value, dt740_015.C_GGPeriodo_3Column.ColumnName)
            End Set
        End Property
    End Class
End Class

' Exposes the columns of one row of the F24_005 table as typed properties, all built on the same
' two paths. A getter reads the raw cell into an Object and passes it to GetFieldDec,
' GetFieldShort or GetFieldString, which produce the Decimal, Short or String it returns. It then
' writes that Object back to the row only if it no longer equals the cell. A setter reads the
' current cell, lets SetField combine it with the new value, and always assigns the result back.
' Decimal columns also get a read-only overload that passes the caller's bolNegative to
' GetFieldDec instead of False. No property keeps state of its own: every read and write goes
' through the row indexer and the column objects that dtF24_005 supplies.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _F24_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each Decimal column has this pair: a read-write property that passes False to
        ''' GetFieldDec, and a read-only overload taking bolNegative, so every write to the column
        ''' goes through this setter.
        ''' </summary>
        Public Property IntDiv2019 As Decimal
            Get
                ' The column object is fetched once and reused for both reads and the conditional
                ' write, so the row indexer that takes a DataColumn is used rather than a lookup
                ' by name.
                Dim col As DataColumn = Me.dtF24_005.IntDiv2019Column
                ' On a row whose RowState is Deleted, this read throws
                ' DeletedRowInaccessibleException, so none of these getters can be used on a
                ' deleted row.
                Dim obj As Object = Me(col)
                ' If GetFieldDec throws, the write-back below never runs and the cell keeps its
                ' content; obj can only reach the row after the helper returns normally.
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2019Column.ColumnName, False)
                ' The value GetFieldDec leaves in obj is written back through the row indexer only
                ' when it no longer matches the cell, so a plain read does not assign the column,
                ' raises no column-change events and cannot fail like a setter would on a row that
                ' does not accept writes.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                ' dec was taken before the write-back, so the value returned is the helper's
                ' result even if assigning obj runs column-change handlers that alter the cell
                ' again.
                Return dec
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.IntDiv2019Column
                ' The setter starts from the cell's current content, so SetField has the old
                ' content, the new value and the column name together when it decides what obj
                ' should hold.
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.IntDiv2019Column.ColumnName)
                ' Unlike the getter's write-back, this write always happens: every set goes
                ' through the row indexer, raises ColumnChanging and ColumnChanged, and runs the
                ' column's type conversion and constraints, even when obj ends up equal to the old
                ' content.
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Same column as IntDiv2019. The only difference is that the caller chooses the
        ''' bolNegative flag passed to GetFieldDec. Like the plain getter, it writes the value back
        ''' after reading only when it changed.
        ''' </summary>
        Public ReadOnly Property IntDiv2019(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.IntDiv2019Column
                Dim obj As Object = Me(col)
                ' A call such as IntDiv2019(True) binds to this overload, while IntDiv2019 = x
                ' binds to the parameterless property, because only that one has a setter.
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2019Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
        End Property
        
        ''' <summary>
        ''' Short columns go through GetFieldShort, which takes no sign flag, so none of the Short
        ''' columns here has an overload with bolNegative.
        ''' </summary>
        Public Property GiorniDiv2019 As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2019Column
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.GiorniDiv2019Column.ColumnName)
                ' Object.Equals on boxed numbers checks type as well as value: a cell holding
                ' Short 3 and an obj holding Integer 3 are unequal, so a type change made by the
                ' helper is enough to cause the write.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2019Column
                Dim obj As Object = Me(col)
                ' value is declared as Short, so whatever the caller assigns is already within
                ' -32768 to 32767 before SetField sees it.
                Me.SetField(obj, value, Me.dtF24_005.GiorniDiv2019Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property E_ImpDaVer As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.E_ImpDaVerColumn
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.E_ImpDaVerColumn.ColumnName, False)
                ' For Decimal cells the comparison is by numeric value: 12.5 and 12.50 are equal,
                ' so a change of scale alone made by the helper does not cause a write.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.E_ImpDaVerColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.E_ImpDaVerColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Being ReadOnly, this overload never calls SetField; any change it makes to the row comes
        ''' only from the getter's write-back of obj.
        ''' </summary>
        Public ReadOnly Property E_ImpDaVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.E_ImpDaVerColumn
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.E_ImpDaVerColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
        End Property
        
        ''' <summary>
        ''' String columns go through GetFieldString and SetField with a String. As with the other
        ''' types, the getter writes obj back to the row after converting, only if it changed.
        ''' </summary>
        Public Property NoRataProroga As String
            Get
                Dim col As DataColumn = Me.dtF24_005.NoRataProrogaColumn
                Dim obj As Object = Me(col)
                ' String cells are compared with ordinal, case-sensitive equality, so a result
                ' that differs from the cell only in case or in trailing spaces is still written
                ' back.
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.NoRataProrogaColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.NoRataProrogaColumn
                Dim obj As Object = Me(col)
                ' The new String, including Nothing, is handed to SetField as it is; the cell then
                ' holds whatever SetField leaves in obj.
                Me.SetField(obj, value, Me.dtF24_005.NoRataProrogaColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property PrRata As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.PrRataColumn
                Dim obj As Object = Me(col)
                ' Object.Equals(DBNull.Value, DBNull.Value) is True, so a null cell that the
                ' helper leaves as DBNull.Value is not reassigned by the read.
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.PrRataColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.PrRataColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.PrRataColumn.ColumnName)
                ' If the DataRow rejects obj, for example because it cannot be converted to the
                ' column's type or breaks a constraint, the exception comes from this assignment,
                ' after SetField has already run.
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' PrRata and PrTotRate are separate Short columns, and nothing in these properties checks
        ''' one against the other, so callers must keep any relation between them.
        ''' </summary>
        Public Property PrTotRate As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.PrTotRateColumn
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.PrTotRateColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.PrTotRateColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.PrTotRateColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Filler023 is exposed like any other String column, so reading it can still assign the
        ''' cell when GetFieldString alters obj.
        ''' </summary>
        Public Property Filler023 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.Filler023Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.Filler023Column.ColumnName)
                ' Me(col) is read again rather than compared with a saved copy, because obj itself
                ' held the first read and may since have been replaced by the helper.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.Filler023Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.Filler023Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property RavvSanInt As String
            Get
                Dim col As DataColumn = Me.dtF24_005.RavvSanIntColumn
                Dim obj As Object = Me(col)
                ' The returned str comes from the helper's return value, not from obj, so the
                ' caller may receive a value that differs from what is stored back in the cell.
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.RavvSanIntColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.RavvSanIntColumn
                Dim obj As Object = Me(col)
                ' SetField runs before the row is touched; if it throws, the assignment on the
                ' next line is skipped and the cell is left as it was.
                Me.SetField(obj, value, Me.dtF24_005.RavvSanIntColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property PerSanInt As String
            Get
                Dim col As DataColumn = Me.dtF24_005.PerSanIntColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.PerSanIntColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.PerSanIntColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.PerSanIntColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property IntDiv2020 As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.IntDiv2020Column
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2020Column.ColumnName, False)
                ' When this write runs on a row whose RowState is Unchanged, the row becomes
                ' Modified, so a plain read can add the row to what GetChanges or a data adapter
                ' update picks up.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.IntDiv2020Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.IntDiv2020Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' This overload and the plain IntDiv2020 getter read the same cell, yet they may return
        ''' different Decimals, since only the flag passed to GetFieldDec differs.
        ''' </summary>
        Public ReadOnly Property IntDiv2020(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.IntDiv2020Column
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2020Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
        End Property
        
        Public Property GiorniDiv2020 As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2020Column
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.GiorniDiv2020Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2020Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.GiorniDiv2020Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property DebNo770 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.DebNo770Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.DebNo770Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.DebNo770Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.DebNo770Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property Note As String
            Get
                Dim col As DataColumn = Me.dtF24_005.NoteColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.NoteColumn.ColumnName)
                ' Because a getter may assign the cell, reading Note inside a ColumnChanged
                ' handler for the same column can raise that event again when the helper alters
                ' obj.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.NoteColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.NoteColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property IVACovid6099 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.IVACovid6099Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.IVACovid6099Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.IVACovid6099Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.IVACovid6099Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property TrasAccoIMUPror As String
            Get
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMUProrColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.TrasAccoIMUProrColumn.ColumnName)
                ' The shared Object.Equals is used, so the comparison also works when either side
                ' is Nothing, without calling a method on a null reference.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMUProrColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.TrasAccoIMUProrColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property RateCovid2020 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.RateCovid2020Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.RateCovid2020Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.RateCovid2020Column
                Dim obj As Object = Me(col)
                ' Every setter passes the same three arguments, and the column name is the only
                ' column information SetField receives besides the current content in obj.
                Me.SetField(obj, value, Me.dtF24_005.RateCovid2020Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property CodTribPrecCOVID As String
            Get
                Dim col As DataColumn = Me.dtF24_005.CodTribPrecCOVIDColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.CodTribPrecCOVIDColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.CodTribPrecCOVIDColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.CodTribPrecCOVIDColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property RegoCOVID As String
            Get
                Dim col As DataColumn = Me.dtF24_005.RegoCOVIDColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.RegoCOVIDColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.RegoCOVIDColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.RegoCOVIDColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property RegoCOVIDIIAcc As String
            Get
                Dim col As DataColumn = Me.dtF24_005.RegoCOVIDIIAccColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.RegoCOVIDIIAccColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.RegoCOVIDIIAccColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.RegoCOVIDIIAccColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property COVIDRistoriBis As String
            Get
                Dim col As DataColumn = Me.dtF24_005.COVIDRistoriBisColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.COVIDRistoriBisColumn.ColumnName)
                ' Reading several of these properties costs one indexer read, one helper call and
                ' at most one write per property; nothing is cached on the row between calls.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.COVIDRistoriBisColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.COVIDRistoriBisColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property Filler030 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.Filler030Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.Filler030Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.Filler030Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.Filler030Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property ConguaglioIMU As String
            Get
                Dim col As DataColumn = Me.dtF24_005.ConguaglioIMUColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.ConguaglioIMUColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.ConguaglioIMUColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.ConguaglioIMUColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Nota770COVID is a Short among String properties, so it uses GetFieldShort and, like the
        ''' other Short columns, has no bolNegative overload.
        ''' </summary>
        Public Property Nota770COVID As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.Nota770COVIDColumn
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.Nota770COVIDColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.Nota770COVIDColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.Nota770COVIDColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property TrasAccoIMUPror21 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMUPror21Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.TrasAccoIMUPror21Column.ColumnName)
                ' Each property resolves its column through dtF24_005 on every call, so the row
                ' works with whatever DataColumn objects dtF24_005 returns at that moment.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMUPror21Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.TrasAccoIMUPror21Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property TrasAccoIMIIMIS21 As String
            Get
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMIIMIS21Column
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.TrasAccoIMIIMIS21Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.TrasAccoIMIIMIS21Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.TrasAccoIMIIMIS21Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property Tras760EPDeb As String
            Get
                Dim col As DataColumn = Me.dtF24_005.Tras760EPDebColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.Tras760EPDebColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.Tras760EPDebColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.Tras760EPDebColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property COVID1RataIVS As String
            Get
                Dim col As DataColumn = Me.dtF24_005.COVID1RataIVSColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.COVID1RataIVSColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.COVID1RataIVSColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.COVID1RataIVSColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property SospCovid As String
            Get
                Dim col As DataColumn = Me.dtF24_005.SospCovidColumn
                Dim obj As Object = Me(col)
                Dim str As String = Me.GetFieldString(obj, Me.dtF24_005.SospCovidColumn.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return str
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.SospCovidColumn
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.SospCovidColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property ImportoSospeso As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.ImportoSospesoColumn
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.ImportoSospesoColumn.ColumnName, False)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.ImportoSospesoColumn
                Dim obj As Object = Me(col)
                ' Assigning zero still goes through SetField and the unconditional write, so a
                ' zero amount is handled by the helper like any other, and whatever the helper
                ' leaves in obj is stored.
                Me.SetField(obj, value, Me.dtF24_005.ImportoSospesoColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Overload of ImportoSospeso that forwards bolNegative to GetFieldDec. It writes the value
        ''' back to the row after reading only when it changed.
        ''' </summary>
        Public ReadOnly Property ImportoSospeso(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.ImportoSospesoColumn
                Dim obj As Object = Me(col)
                ' The cell is read afresh here rather than reused from the plain getter, so two
                ' calls with different flags each convert the current content.
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.ImportoSospesoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
        End Property
        
        Public Property IntDiv2022 As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.IntDiv2022Column
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2022Column.ColumnName, False)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.IntDiv2022Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.IntDiv2022Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public ReadOnly Property IntDiv2022(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As DataColumn = Me.dtF24_005.IntDiv2022Column
                Dim obj As Object = Me(col)
                Dim dec As Decimal = Me.GetFieldDec(obj, Me.dtF24_005.IntDiv2022Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return dec
            End Get
        End Property
        
        ''' <summary>
        ''' GiorniDiv2022 and IntDiv2022 are related only by name: neither property reads or updates
        ''' the other, so callers must keep them consistent.
        ''' </summary>
        Public Property GiorniDiv2022 As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2022Column
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.GiorniDiv2022Column.ColumnName)
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.GiorniDiv2022Column
                Dim obj As Object = Me(col)
                Me.SetField(obj, value, Me.dtF24_005.GiorniDiv2022Column.ColumnName)
                Me(col) = obj
            End Set
        End Property
        
        Public Property FlagVersNoRedd As Short
            Get
                Dim col As DataColumn = Me.dtF24_005.FlagVersNoReddColumn
                Dim obj As Object = Me(col)
                Dim int As Short = Me.GetFieldShort(obj, Me.dtF24_005.FlagVersNoReddColumn.ColumnName)
                ' Whatever Short GetFieldShort produces is returned, whether or not the cell was
                ' rewritten on the line above.
                If Not Object.Equals(Me(col), obj) Then Me(col) = obj
                Return int
            End Get
            Set
                Dim col As DataColumn = Me.dtF24_005.FlagVersNoReddColumn
                Dim obj As Object = Me(col)
                ' After this assignment the cell holds exactly what SetField left in obj; the
                ' Short passed in is stored only if SetField placed it in obj.
                Me.SetField(obj, value, Me.dtF24_005.FlagVersNoReddColumn.ColumnName)
                Me(col) = obj
            End Set
        End Property
    End Class
    
End Class

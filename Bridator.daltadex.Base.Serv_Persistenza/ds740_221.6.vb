Option Strict Off
Option Explicit On

Partial Public Class ds740_221
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' This is the only text field in the row. It reads through GetFieldString instead of
        ''' GetFieldDec and has no bolNegative overload.
        ''' </summary>
        Public Property LD128_RichMinAcc() As String
            Get
                ' The column object is fetched once and used for both the read and the write-back,
                ' so both always hit the same column.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD128_RichMinAccColumn
                ' On a Deleted row the DataRow indexer throws DeletedRowInaccessibleException, so
                ' even this getter fails after Delete.
                Dim objTemp As Object = Me(colLookup)
                LD128_RichMinAcc = Me.GetFieldString(objTemp, Me.dt740_221.LD128_RichMinAccColumn.ColumnName)
                ' The getter writes the value back into the row only when objTemp no longer matches
                ' the cell. The column ends up holding whatever objTemp holds once GetFieldString
                ' returns, and a plain read raises no ColumnChanging or ColumnChanged events. Keep
                ' this line after the call; moving it earlier would store objTemp as it was before
                ' the call.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                ' The setter mirrors the getter: it loads the current cell value first, then
                ' passes it to SetField together with the new value and the column name.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD128_RichMinAccColumn
                ' The cell is read before SetField runs, so SetField always receives the value
                ' stored right now. For an empty cell that is DBNull.Value rather than Nothing,
                ' and on a Deleted row this read throws before SetField is reached.
                Dim objTemp As Object = Me(colLookup)
                ' The row never receives value directly, only objTemp. A new string therefore
                ' reaches the column only through whatever SetField leaves in objTemp when it
                ' returns.
                Me.SetField(objTemp, value, Me.dt740_221.LD128_RichMinAccColumn.ColumnName)
                ' Nothing reaches the row until this assignment. Whatever objTemp holds after
                ' SetField is what gets stored, with DataRow's usual column events and row state
                ' handling.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' The plain property reads the amount with bolNegative fixed at False. The overload below
        ''' is the same read, with the flag chosen by the caller.
        ''' </summary>
        Public Property LD131_AccSosp() As Decimal
            Get
                ' The column name passed to GetFieldDec comes from the column object rather than a
                ' literal, so a renamed column still passes its current name.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD131_AccSospColumn
                ' For a Decimal column holding 12.50 this is a boxed Decimal 12.50. For an empty
                ' cell it is DBNull.Value, the same single instance every empty cell returns,
                ' which is why the later Object.Equals check treats two empty reads as unchanged.
                Dim objTemp As Object = Me(colLookup)
                ' False here is the only difference from the parameterized read. Changing it would
                ' alter every caller of the plain property.
                LD131_AccSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD131_AccSospColumn.ColumnName, False)
                ' Object.Equals compares boxed Decimals by value, so 12.5 against 12.50 counts as
                ' equal and nothing is written, and DBNull.Value against DBNull.Value is equal
                ' too. If the cell held DBNull and objTemp now holds 0, the guard assigns 0, and
                ' an Unchanged row becomes Modified just from being read.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                ' Each setter repeats the column lookup on its own and nothing is cached between
                ' get and set. The column object used here is whatever dt740_221 returns at the
                ' moment of the assignment.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD131_AccSospColumn
                ' Because the old value is loaded first, a set on a Deleted row throws
                ' DeletedRowInaccessibleException here, before SetField is ever called, rather
                ' than failing inside SetField.
                Dim objTemp As Object = Me(colLookup)
                ' With Option Strict Off, the Decimal in value goes to SetField under whatever
                ' parameter type SetField declares. Any needed conversion is done implicitly at
                ' run time rather than checked at compile time.
                Me.SetField(objTemp, value, Me.dt740_221.LD131_AccSospColumn.ColumnName)
                ' Unlike the getter's guarded write-back, this assignment runs on every set.
                ' Assigning 100 to a cell that already holds 100 still performs a full DataRow
                ' assignment.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows a read-only overload, told apart by its parameter, next to the read-write
        ''' property; callers choose it by passing the flag, as in LD131_AccSosp(True). This
        ''' overload has no setter, so writes always go through the plain property.
        ''' </summary>
        Public ReadOnly Property LD131_AccSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload resolves the column itself instead of calling the plain getter, so
                ' the two read paths are separate copies. An edit to one block is not picked up by
                ' the other.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD131_AccSospColumn
                Dim objTemp As Object = Me(colLookup)
                ' Assigning to the property name inside Get only sets the value to return; it does
                ' not call the property again. The write-back check on the next line still runs
                ' before the Decimal is handed back.
                LD131_AccSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD131_AccSospColumn.ColumnName, bolNegative)
                ' Like the plain getter, this read-only overload writes objTemp back into the row
                ' only when it changed, so a plain read through it raises no column change events.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same read and write-back pattern as LD131_AccSosp, on its own column.
        ''' </summary>
        Public Property LD132_AccAddComSosp() As Decimal
            Get
                ' The column is resolved through dt740_221 on every access rather than being
                ' stored in the row.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD132_AccAddComSospColumn
                Dim objTemp As Object = Me(colLookup)
                ' MyBase calls the base class GetFieldDec directly and bypasses any override
                ' declared in _740_221Row. The amount properties in the other part of this class
                ' call Me.GetFieldDec, so they would pick up such an override.
                LD132_AccAddComSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD132_AccAddComSospColumn.ColumnName, False)
                ' The comparison reads the cell again instead of reusing the value loaded two
                ' lines up. If GetFieldDec changed the row itself during the call, that newer cell
                ' content is what objTemp is compared against.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                ' The setter does not go through the getter, so no GetFieldDec call and no
                ' read-time write-back happen on the way in. The old cell value goes to SetField
                ' exactly as the row holds it.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD132_AccAddComSospColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD132_AccAddComSospColumn.ColumnName)
                ' After this line the row holds what SetField produced. The next read of
                ' LD132_AccAddComSosp passes that stored value to GetFieldDec, and may write back
                ' again if objTemp comes out different.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' Callers select this overload only by supplying the flag, as in
        ''' LD132_AccAddComSosp(True). Leaving the argument out binds to the read-write property,
        ''' which always reads with False.
        ''' </summary>
        Public ReadOnly Property LD132_AccAddComSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD132_AccAddComSospColumn
                Dim objTemp As Object = Me(colLookup)
                ' bolNegative goes only to GetFieldDec. Nothing in this overload stores the flag
                ' or keeps it between calls, so two reads with True and then False start from the
                ' same stored cell.
                LD132_AccAddComSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD132_AccAddComSospColumn.ColumnName, bolNegative)
                ' A read through this overload can still change the row. If GetFieldDec leaves
                ' objTemp different from the cell, this assignment marks the row as changed just
                ' as the plain getter would.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern on its own column. Every line of a block must name the
        ''' same column, or the property reads one column and writes another.
        ''' </summary>
        Public Property LD133_AccCedSecSosp() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD133_AccCedSecSospColumn
                Dim objTemp As Object = Me(colLookup)
                ' The False literal matches the plain amount properties in the other part of this
                ' class, so LD133_AccCedSecSosp reads the same way whichever file declares it.
                LD133_AccCedSecSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD133_AccCedSecSospColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD133_AccCedSecSospColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD133_AccCedSecSospColumn.ColumnName)
                ' If SetField throws, this assignment is skipped and objTemp is never stored, so a
                ' failed set leaves the cell as this setter found it.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' This is the read-only overload for LD133_AccCedSecSosp. It has no Set, so an assignment
        ''' to LD133_AccCedSecSosp(True) does not compile and writes must use the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property LD133_AccCedSecSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD133_AccCedSecSospColumn
                Dim objTemp As Object = Me(colLookup)
                LD133_AccCedSecSosp = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD133_AccCedSecSospColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD141_ImpErario and LD151_ImpErario share a suffix but map to separate columns. When
        ''' copying a block, change the column reference on every line that uses it.
        ''' </summary>
        Public Property LD141_ImpErario() As Decimal
            Get
                ' The lookup held in colLookup drives the read and the write-back, while the
                ' ColumnName argument below is only the name handed to GetFieldDec. Both must name
                ' LD141_ImpErarioColumn.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD141_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                LD141_ImpErario = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD141_ImpErarioColumn.ColumnName, False)
                ' Worked case: the cell holds 250 and objTemp still holds 250 after GetFieldDec.
                ' Equals(250, 250) is True, so the row is not assigned and its RowState stays as
                ' it was.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD141_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                ' SetField gets the LD141 name and the old LD141 value. LD151_ImpErario, which
                ' shares the suffix, is neither read nor written by this setter.
                Me.SetField(objTemp, value, Me.dt740_221.LD141_ImpErarioColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' This is the flagged read for LD141_ImpErario. It shares the column and the write-back
        ''' rule with the plain property above, but the plain property does not call it.
        ''' </summary>
        Public ReadOnly Property LD141_ImpErario(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD141_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                LD141_ImpErario = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD141_ImpErarioColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD142_ImpRegione is a separate column from LD152_ImpRegione despite the shared suffix.
        ''' </summary>
        Public Property LD142_ImpRegione() As Decimal
            Get
                ' The result of LD142_ImpRegione comes from GetFieldDec on the LD142 cell alone;
                ' no value from LD152_ImpRegione enters it.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD142_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                LD142_ImpRegione = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD142_ImpRegioneColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD142_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                ' SetField receives the column name as a string, while the final store uses the
                ' DataColumn object. Both refer to LD142_ImpRegioneColumn here, and they must stay
                ' in step.
                Me.SetField(objTemp, value, Me.dt740_221.LD142_ImpRegioneColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD142_ImpRegione(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD142_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                ' The flag changes only the third argument. Column, cell value and write-back are
                ' identical to the plain LD142_ImpRegione getter.
                LD142_ImpRegione = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD142_ImpRegioneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD143_ImpComune is a separate column from LD153_ImpComune despite the shared suffix.
        ''' </summary>
        Public Property LD143_ImpComune() As Decimal
            Get
                ' An empty LD143 cell arrives here as DBNull.Value. What Decimal is returned for
                ' it is settled inside GetFieldDec, not in this property.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD143_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                LD143_ImpComune = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD143_ImpComuneColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD143_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                ' The old LD143 value and the new Decimal both reach SetField. Which of them, or
                ' what mix, ends up in objTemp is up to SetField, since the next line stores
                ' objTemp as it stands.
                Me.SetField(objTemp, value, Me.dt740_221.LD143_ImpComuneColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD143_ImpComune(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD143_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                ' When objTemp is unchanged by this flagged read, the guard below finds it equal
                ' to the cell and the row raises no column events.
                LD143_ImpComune = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD143_ImpComuneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the LD151 column, not LD141. The two blocks are identical apart from the column
        ''' reference, so a wrong reference here would silently read and write the other field.
        ''' </summary>
        Public Property LD151_ImpErario() As Decimal
            Get
                ' The column is looked up before the cell is read, so a misnamed column fails
                ' here, before GetFieldDec or any write-back runs.
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD151_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                LD151_ImpErario = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD151_ImpErarioColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD151_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                ' This setter writes only LD151_ImpErarioColumn. A caller filling both
                ' LD141_ImpErario and LD151_ImpErario needs two separate assignments.
                Me.SetField(objTemp, value, Me.dt740_221.LD151_ImpErarioColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD151_ImpErario(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD151_ImpErarioColumn
                Dim objTemp As Object = Me(colLookup)
                ' bolNegative is forwarded unchanged. LD151_ImpErario(False) performs exactly the
                ' same steps as the parameterless getter.
                LD151_ImpErario = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD151_ImpErarioColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the LD152 column, not LD142.
        ''' </summary>
        Public Property LD152_ImpRegione() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD152_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                LD152_ImpRegione = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD152_ImpRegioneColumn.ColumnName, False)
                ' Any write-back from this read goes to LD152_ImpRegioneColumn through colLookup,
                ' so a read of LD152 never touches the LD142 cell.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD152_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD152_ImpRegioneColumn.ColumnName)
                ' Every set reaches the DataRow indexer, so constraints on LD152_ImpRegioneColumn
                ' are applied here, and a rejected value throws from this line after SetField has
                ' already run.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD152_ImpRegione(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD152_ImpRegioneColumn
                Dim objTemp As Object = Me(colLookup)
                LD152_ImpRegione = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD152_ImpRegioneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the LD153 column, not LD143.
        ''' </summary>
        Public Property LD153_ImpComune() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD153_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                ' The Decimal returned here is whatever GetFieldDec gives back for the LD153 cell.
                ' The write-back on the next line does not alter that return value.
                LD153_ImpComune = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD153_ImpComuneColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD153_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                ' Worked case: the cell holds 40, the caller sets 55, and this line stores
                ' whatever objTemp holds after SetField returns. The row shows 55 only if SetField
                ' placed 55 in objTemp.
                Me.SetField(objTemp, value, Me.dt740_221.LD153_ImpComuneColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD153_ImpComune(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD153_ImpComuneColumn
                Dim objTemp As Object = Me(colLookup)
                LD153_ImpComune = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD153_ImpComuneColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as the other amount fields. Reads fire column change
        ''' events only when the write-back actually changes the cell.
        ''' </summary>
        Public Property LD161_AssSaldoIrpef() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD161_AssSaldoIrpefColumn
                Dim objTemp As Object = Me(colLookup)
                ' The read goes through MyBase like the other amounts in this part, so an override
                ' of GetFieldDec in this row class would not reach LD161_AssSaldoIrpef.
                LD161_AssSaldoIrpef = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD161_AssSaldoIrpefColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD161_AssSaldoIrpefColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD161_AssSaldoIrpefColumn.ColumnName)
                ' The unconditional store means an Unchanged row becomes Modified after any set of
                ' LD161_AssSaldoIrpef, even when the amount stored ends up equal to the old one.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD161_AssSaldoIrpef(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD161_AssSaldoIrpefColumn
                Dim objTemp As Object = Me(colLookup)
                LD161_AssSaldoIrpef = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD161_AssSaldoIrpefColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD162_AssAddReg follows the same read, compare and write-back shape as
        ''' LD161_AssSaldoIrpef, on its own column.
        ''' </summary>
        Public Property LD162_AssAddReg() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD162_AssAddRegColumn
                Dim objTemp As Object = Me(colLookup)
                LD162_AssAddReg = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD162_AssAddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD162_AssAddRegColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD162_AssAddRegColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        ''' <summary>
        ''' This is the flagged companion of LD162_AssAddReg. Like every overload here it takes
        ''' exactly one Boolean, and VB resolves the call by that argument.
        ''' </summary>
        Public ReadOnly Property LD162_AssAddReg(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD162_AssAddRegColumn
                Dim objTemp As Object = Me(colLookup)
                LD162_AssAddReg = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD162_AssAddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        Public Property LD163_AssSalAddCom() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD163_AssSalAddComColumn
                Dim objTemp As Object = Me(colLookup)
                ' The result is set before the write-back check, so the caller receives the
                ' GetFieldDec result even when the following line then updates the row.
                LD163_AssSalAddCom = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD163_AssSalAddComColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD163_AssSalAddComColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD163_AssSalAddComColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD163_AssSalAddCom(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD163_AssSalAddComColumn
                Dim objTemp As Object = Me(colLookup)
                ' The flagged read of LD163_AssSalAddCom re-reads the cell for the comparison,
                ' just as the plain getter does, so both apply the same write-back rule.
                LD163_AssSalAddCom = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD163_AssSalAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        Public Property LD164_AssAccTassSep() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD164_AssAccTassSepColumn
                Dim objTemp As Object = Me(colLookup)
                ' LD164_AssAccTassSep is read with False. Passing the flag is possible only
                ' through the overload below.
                LD164_AssAccTassSep = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD164_AssAccTassSepColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD164_AssAccTassSepColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD164_AssAccTassSepColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD164_AssAccTassSep(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD164_AssAccTassSepColumn
                Dim objTemp As Object = Me(colLookup)
                ' If GetFieldDec throws, the write-back line is never reached and the row is left
                ' exactly as it was before the read.
                LD164_AssAccTassSep = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD164_AssAccTassSepColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as the other amount fields, on its own column.
        ''' </summary>
        Public Property LD165_ImpSost() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD165_ImpSostColumn
                Dim objTemp As Object = Me(colLookup)
                LD165_ImpSost = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD165_ImpSostColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD165_ImpSostColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD165_ImpSostColumn.ColumnName)
                ' Callers that expect a set followed by a get to return the assigned Decimal
                ' depend on SetField and GetFieldDec agreeing, since neither step here converts
                ' the value.
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD165_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD165_ImpSostColumn
                Dim objTemp As Object = Me(colLookup)
                ' A read of LD165_ImpSost with either flag value runs the same write-back guard,
                ' so a row under edit can pick up changes from reads made through this overload.
                LD165_ImpSost = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD165_ImpSostColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as the other amount fields, on its own column.
        ''' </summary>
        Public Property LD166_CedSeccaLoc() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD166_CedSeccaLocColumn
                Dim objTemp As Object = Me(colLookup)
                LD166_CedSeccaLoc = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD166_CedSeccaLocColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD166_CedSeccaLocColumn
                Dim objTemp As Object = Me(colLookup)
                ' The old LD166 cell value is what SetField sees beside value, which lets SetField
                ' react to what was stored before this set.
                Me.SetField(objTemp, value, Me.dt740_221.LD166_CedSeccaLocColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD166_CedSeccaLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD166_CedSeccaLocColumn
                Dim objTemp As Object = Me(colLookup)
                LD166_CedSeccaLoc = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD166_CedSeccaLocColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD261_ImpTratt and LD271_ImpTratt share a suffix but are separate columns.
        ''' </summary>
        Public Property LD261_ImpTratt() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD261_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                ' LD261_ImpTratt is read from LD261_ImpTrattColumn only, and a read here never
                ' touches LD271_ImpTratt even though the two names share a suffix.
                LD261_ImpTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD261_ImpTrattColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD261_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD261_ImpTrattColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD261_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD261_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                LD261_ImpTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD261_ImpTrattColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD262_ImpRimb and LD272_ImpRimb share a suffix but are separate columns.
        ''' </summary>
        Public Property LD262_ImpRimb() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD262_ImpRimbColumn
                Dim objTemp As Object = Me(colLookup)
                ' The False passed here applies to LD262_ImpRimb alone. LD272_ImpRimb passes its
                ' own False on a separate column.
                LD262_ImpRimb = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD262_ImpRimbColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD262_ImpRimbColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD262_ImpRimbColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD262_ImpRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD262_ImpRimbColumn
                Dim objTemp As Object = Me(colLookup)
                LD262_ImpRimb = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD262_ImpRimbColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD263_ImpNoTratt is a separate column from LD261_ImpTratt, despite the similar name.
        ''' </summary>
        Public Property LD263_ImpNoTratt() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD263_ImpNoTrattColumn
                Dim objTemp As Object = Me(colLookup)
                LD263_ImpNoTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD263_ImpNoTrattColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD263_ImpNoTrattColumn
                Dim objTemp As Object = Me(colLookup)
                ' Setting LD263_ImpNoTratt changes only its own column. Nothing here keeps it in
                ' step with LD261_ImpTratt.
                Me.SetField(objTemp, value, Me.dt740_221.LD263_ImpNoTrattColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD263_ImpNoTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD263_ImpNoTrattColumn
                Dim objTemp As Object = Me(colLookup)
                LD263_ImpNoTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD263_ImpNoTrattColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' LD264_ImpNoRimb is a separate column from LD262_ImpRimb, despite the similar name.
        ''' </summary>
        Public Property LD264_ImpNoRimb() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD264_ImpNoRimbColumn
                Dim objTemp As Object = Me(colLookup)
                ' An empty LD264 cell yields DBNull.Value in objTemp. If GetFieldDec leaves it
                ' that way, the guard sees two equal DBNull values and writes nothing.
                LD264_ImpNoRimb = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD264_ImpNoRimbColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD264_ImpNoRimbColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD264_ImpNoRimbColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD264_ImpNoRimb(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD264_ImpNoRimbColumn
                Dim objTemp As Object = Me(colLookup)
                LD264_ImpNoRimb = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD264_ImpNoRimbColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the LD271 column, not LD261. The blocks differ only in the column reference.
        ''' </summary>
        Public Property LD271_ImpTratt() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD271_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                LD271_ImpTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD271_ImpTrattColumn.ColumnName, False)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD271_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                ' The old LD271 value and the new Decimal both go to SetField, and then objTemp is
                ' stored in LD271_ImpTrattColumn, never in LD261_ImpTrattColumn.
                Me.SetField(objTemp, value, Me.dt740_221.LD271_ImpTrattColumn.ColumnName)
                Me(colLookup) = objTemp
            End Set
        End Property
        
        Public ReadOnly Property LD271_ImpTratt(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD271_ImpTrattColumn
                Dim objTemp As Object = Me(colLookup)
                ' This is the last flagged overload in this part. LD272_ImpRimb below has none, so
                ' this is the final amount whose flag a caller can choose.
                LD271_ImpTratt = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD271_ImpTrattColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
        End Property
        
        ''' <summary>
        ''' This is the LD272 column, not LD262. This amount has only the parameterless read, so
        ''' through this row it is always read with bolNegative False.
        ''' </summary>
        Public Property LD272_ImpRimb() As Decimal
            Get
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD272_ImpRimbColumn
                Dim objTemp As Object = Me(colLookup)
                ' This plain getter is the only read of LD272_ImpRimb, so every value a caller
                ' gets for it is GetFieldDec's result with False.
                LD272_ImpRimb = MyBase.GetFieldDec(objTemp, Me.dt740_221.LD272_ImpRimbColumn.ColumnName, False)
                ' A read of LD272_ImpRimb can still modify the row when objTemp differs from the
                ' cell after GetFieldDec, just like the amounts that have overloads.
                If Not Object.Equals(Me(colLookup), objTemp) Then Me(colLookup) = objTemp
            End Get
            Set
                Dim colLookup As Global.System.Data.DataColumn : colLookup = Me.dt740_221.LD272_ImpRimbColumn
                Dim objTemp As Object = Me(colLookup)
                Me.SetField(objTemp, value, Me.dt740_221.LD272_ImpRimbColumn.ColumnName)
                ' As in every setter in this part, objTemp is stored without comparing it to the
                ' cell, so the LD272 column always goes through a DataRow assignment on set.
                Me(colLookup) = objTemp
            End Set
        End Property
        
    End Class
    
End Class

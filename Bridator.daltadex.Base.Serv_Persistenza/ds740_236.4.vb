Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_236
    Inherits DataSetBase


    Partial Public Class _740_236Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every property follows one pattern: get the column from the table, read the cell, pass
        ''' the stored object through a typed helper, then store the object back (a getter only when
        ''' it changed). Short fields like this one go through GetFieldShort, which takes no
        ''' bolNegative flag.
        ''' </summary>
        Public Property N2_EseImu() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N2_EseImuColumn
                ' The cell is read as Object, not a typed value, so a DBNull cell reaches
                ' GetFieldShort unconverted. Only the helper decides what an empty cell turns
                ' into.
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                ' The getter assigns to the row only when the object no longer matches the cell.
                ' A plain read therefore skips the DataRow indexer, raises none of the table's
                ' ColumnChanging and ColumnChanged events and meets no ReadOnly or constraint
                ' check. This line is what stores any change the helper makes to the passed
                ' object.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                ' Unlike the getter, the setter does not compare before storing. The assignment at
                ' its end runs on every set, so ColumnChanging and ColumnChanged fire even when
                ' Value equals what the cell already holds.
                Dim pcol As DataColumn = dt740_236.N2_EseImuColumn
                ' The current cell is read before SetField, so the helper gets both the stored
                ' object and the new Value. Whatever it leaves in plngObjValue is what the next
                ' assignment stores.
                Dim plngObjValue As Object = Me.Item(pcol)
                ' Value is already a Short when this line runs, so any narrowing happens at the
                ' caller. With implicit conversions allowed, an Integer 40000 raises
                ' OverflowException before the setter is entered, because Short only holds -32768
                ' to 32767.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                ' The indexer converts the stored object to the column's DataType and throws if it
                ' cannot. Anything SetField leaves in the object must therefore suit that type.
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' N2_AltriDati repeats the N2_EseImu pattern on its own column, so the same rules hold.
        ''' Reads store back only when the object differs, writes always store, and GetFieldShort
        ''' decides what an empty cell becomes.
        ''' </summary>
        Public Property N2_AltriDati() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N2_AltriDatiColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                ' Object.Equals compares boxed numbers by type as well as value. A boxed Short 7
                ' against a boxed Short 7 counts as unchanged and skips the store, but a boxed
                ' Integer 7 against a boxed Short 7 counts as changed and triggers it.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N2_AltriDatiColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' SetField works on plngObjValue, not on the cell, and the next line assigns that
                ' object unconditionally. Anything written straight into this cell during SetField
                ' is therefore overwritten by whatever is left in plngObjValue.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' GetFieldlong takes a third argument, and this parameterless form always passes False for
        ''' it.
        ''' </summary>
        Public Property N2_SpeseMan() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N2_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' Both N2_SpeseMan forms run GetFieldlong on the same cell. Calling the plain form
                ' and then the flagged one runs the helper twice, and the second run starts from
                ' whatever object the first one stored back.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                ' Because a getter can assign, merely reading this field may raise ColumnChanging
                ' and ColumnChanged. A handler for those events that reads the same property again
                ' re-enters this getter.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N2_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' The Long parameter lets a value such as 5000000000, which is beyond Integer
                ' range, reach SetField intact; no narrowing happens in this setter.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload reads the same column as the property above. The only difference
        ''' is that the caller chooses the bolNegative flag. It has no setter, so writes go through
        ''' the parameterless N2_SpeseMan.
        ''' </summary>
        Public ReadOnly Property N2_SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                ' VB picks between the two N2_SpeseMan forms by argument: N2_SpeseMan(True) binds
                ' here, and N2_SpeseMan with no argument binds to the read-write form. ReadOnly
                ' only means there is no setter. This getter still stores back when the object
                ' changes, so it can modify the row.
                Dim pcol As DataColumn = dt740_236.N2_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' bolNegative goes to GetFieldlong unchanged. This property adds no logic around
                ' the flag, so whatever True does differently from False happens inside the
                ' helper.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        ''' <summary>
        ''' N2_SpeMan is a separate column from N2_SpeseMan, with its own pair of accessors. Writing
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property N2_SpeMan() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N2_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N2_SpeMan is read through GetFieldlong with False exactly as N2_SpeseMan is. The
                ' two return the same kind of value from different cells, and nothing here ties or
                ' compares them.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N2_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' The flagged N2_SpeMan and N2_SpeseMan overloads have the same signature shape. A call
        ''' written as N2_SpeMan(True) where N2_SpeseMan(True) was meant compiles and silently reads
        ''' the other column.
        ''' </summary>
        Public ReadOnly Property N2_SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim pcol As DataColumn = dt740_236.N2_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        ''' <summary>
        ''' String fields go through GetFieldString and SetField with no bolNegative flag. This
        ''' class applies no length or format check of its own to the text.
        ''' </summary>
        Public Property N2_QuoReMagQuoCan() As String
            Get
                Dim pcol As DataColumn = dt740_236.N2_QuoReMagQuoCanColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' GetFieldString gets the stored object as it is. If the cell is empty, which
                ' string comes back is the helper's choice, and the property passes that result on
                ' unchanged.
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                ' For strings, Object.Equals compares text ordinally and case-sensitively. An
                ' object holding ABC against a cell holding abc counts as a change and is stored,
                ' while identical text leaves the cell untouched.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N2_QuoReMagQuoCanColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' Value may be Nothing, and this setter passes it to SetField without any check.
                ' Any distinction between Nothing and an empty string is made after this line, not
                ' in the property.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' N2_OpzCedoSecca is a separate column from N3_OpzCedoSecca further down and from
        ''' N2_QuoReMagQuoCan above, though all three share the string path through GetFieldString
        ''' and SetField.
        ''' </summary>
        Public Property N2_OpzCedoSecca() As String
            Get
                Dim pcol As DataColumn = dt740_236.N2_OpzCedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N2_OpzCedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' Decimal fields use GetFieldDec. As with the Long fields, the parameterless form passes
        ''' False and the read-only overload passes the caller's flag.
        ''' </summary>
        Public Property N2_CanoneStab() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N2_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                ' Decimal equality ignores trailing zeros. With 1.0 in the cell and 1.00 in the
                ' object, Object.Equals returns True and nothing is stored, so the cell keeps the
                ' scale it already had.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N2_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' SetField receives Value with the full precision of Decimal, so 1234.5678 reaches
                ' it with all four decimal places. This property does no rounding of its own.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' The flagged N2_CanoneStab overload reads the same cell as the read-write form. Any
        ''' object it stores back changes what the plain form reads next.
        ''' </summary>
        Public ReadOnly Property N2_CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N2_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        ''' <summary>
        ''' N3_FabbPrec starts the N3_ fields. It and N4_FabbPrec read different columns, so setting
        ''' one leaves the other as it was.
        ''' </summary>
        Public Property N3_FabbPrec() As String
            Get
                Dim pcol As DataColumn = dt740_236.N3_FabbPrecColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N3_FabbPrecColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' N3_RendCat is Decimal while N3_RendRiv below is Long. Assigning one to the other in VB
        ''' rounds to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Public Property N3_RendCat() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N3_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' The Decimal is stored as given. Rounding appears only where a caller moves it
                ' into the Long N3_RendRiv, as in N3_RendRiv = N3_RendCat: there 7.5 becomes 8 and
                ' 6.5 becomes 6.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' The flagged N3_RendCat returns a Decimal from GetFieldDec with the caller's flag. The
        ''' flagged N3_RendRiv below returns a Long from GetFieldlong, so the two never share a
        ''' helper.
        ''' </summary>
        Public ReadOnly Property N3_RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_RendRiv() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_RendRivColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_RendRiv comes through GetFieldlong, so it never has a fractional part.
                ' Comparing it with N3_RendCat widens the Long to Decimal, so a stored 7 equals a
                ' 7.0 from N3_RendCat.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N3_RendRivColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' The flag reaches GetFieldlong unchanged. As with the plain getter, the stored object may
        ''' be replaced, so this read-only form can still change the N3_RendRivColumn cell.
        ''' </summary>
        Public ReadOnly Property N3_RendRiv(ByVal bolNegative As Boolean) As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_RendRivColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_Utilizzo() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_UtilizzoColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_Utilizzo keeps the Short path with no flag argument. None of the Short or
                ' String fields here has a flagged overload.
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_UtilizzoColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_Giorni() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_GiorniColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_GiorniColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' Value is a Short, so a number such as 400 fits, but anything above 32767 fails
                ' in the caller's conversion before this call. SetField never sees an out-of-range
                ' number from this setter.
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_QuotaPos() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_QuotaPosColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_QuotaPos calls GetFieldDec with False. The flagged overload below makes the
                ' identical helper call when it is passed False.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N3_QuotaPosColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        Public ReadOnly Property N3_QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_QuotaPosColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_CalcRid() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_CalcRidColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_CalcRid is read exactly like the other Short fields; only its column differs.
                ' Any change to GetFieldShort therefore changes this result too.
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_CalcRidColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_Canone() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_CanoneColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_Canone and N3_CanoneStab are separate Decimal columns with identical accessor
                ' code. Writing one leaves the other as it was.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N3_CanoneColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        Public ReadOnly Property N3_Canone(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_CanoneColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_RedEff() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_RedEffColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_RedEff is a Long field read with False. The flagged overload below is the
                ' only accessor that can pass True for this column.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N3_RedEffColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' Like the plain getter, this flagged read compares and may store back. Reading N3_RedEff
        ''' and N3_RedEff(True) in turn therefore runs GetFieldlong twice on possibly different
        ''' stored objects.
        ''' </summary>
        Public ReadOnly Property N3_RedEff(ByVal bolNegative As Boolean) As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_RedEffColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_CasiPar() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_CasiParColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' A DBNull cell reaches GetFieldShort unconverted. If the object afterwards is
                ' still DBNull.Value, Object.Equals finds the two equal and nothing is stored.
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_CasiParColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_CedoSecca() As String
            Get
                Dim pcol As DataColumn = dt740_236.N3_CedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_CedoSecca and N3_OpzCedoSecca are different columns read through the same
                ' GetFieldString call. Each keeps its own text, and one setter never touches the
                ' other's cell.
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N3_CedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_EseImu() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_EseImuColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                ' N3_EseImu mirrors N2_EseImu on the N3_ column, and the two are independent.
                ' Copying from N2_ to N3_ needs an explicit get and set, and the N2_ getter's
                ' possible store-back runs first.
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_EseImuColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_AltriDati() As Short
            Get
                Dim pcol As DataColumn = dt740_236.N3_AltriDatiColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_AltriDati follows the same flagless Short path as N2_AltriDati, but on its
                ' own column.
                Dim plngRet As Short = Me.GetFieldShort(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Short)
                Dim pcol As DataColumn = dt740_236.N3_AltriDatiColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        ''' <summary>
        ''' The N3_ group repeats the N2_ accessors column for column, including the separate
        ''' SpeseMan and SpeMan pairs.
        ''' </summary>
        Public Property N3_SpeseMan() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N3_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' The flagged N3_SpeseMan reads the same cell as the read-write N3_SpeseMan above, passing
        ''' the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property N3_SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_SpeseManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_SpeMan() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N3_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        ''' <summary>
        ''' This overload reads N3_SpeManColumn, not N3_SpeseManColumn. As with the N2_ pair,
        ''' swapping the two names compiles and reads the other cell.
        ''' </summary>
        Public ReadOnly Property N3_SpeMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim pcol As DataColumn = dt740_236.N3_SpeManColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N3_QuoReMagQuoCan() As String
            Get
                Dim pcol As DataColumn = dt740_236.N3_QuoReMagQuoCanColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_QuoReMagQuoCan repeats the N2_ string accessor on the N3_ column. The
                ' ordinal, case-sensitive comparison decides whether the getter stores back.
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N3_QuoReMagQuoCanColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_OpzCedoSecca() As String
            Get
                Dim pcol As DataColumn = dt740_236.N3_OpzCedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_OpzCedoSecca's getter hands GetFieldString the raw cell object, so an empty
                ' cell becomes whatever string that helper returns.
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N3_OpzCedoSeccaColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N3_CanoneStab() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N3_CanoneStab reads through GetFieldDec with False. Trailing zeros in the
                ' helper's object, as in 5.0 against 5.00, do not trigger a store.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N3_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        Public ReadOnly Property N3_CanoneStab(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N3_CanoneStabColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' The flagged N3_CanoneStab shares its cell with the read-write form. A store-back
                ' here changes what the plain getter sees next.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        ''' <summary>
        ''' N4_ fields use the same helpers per type as the N2_ and N3_ fields. String goes through
        ''' GetFieldString, Decimal through GetFieldDec, and Long through GetFieldlong.
        ''' </summary>
        Public Property N4_FabbPrec() As String
            Get
                Dim pcol As DataColumn = dt740_236.N4_FabbPrecColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N4_FabbPrec reads its own column through GetFieldString. Its text is independent
                ' of N3_FabbPrec even when both hold the same value.
                Dim plngRet As String = Me.GetFieldString(plngObjValue, pcol.ColumnName)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As String)
                Dim pcol As DataColumn = dt740_236.N4_FabbPrecColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

        Public Property N4_RendCat() As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N4_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N4_RendCat is Decimal while N4_RendRiv below is Long, as with the N3_ pair. A
                ' caller assigning one to the other meets the same round-to-even conversion.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Decimal)
                Dim pcol As DataColumn = dt740_236.N4_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                Me.Item(pcol) = plngObjValue
            End Set
        End Property
        Public ReadOnly Property N4_RendCat(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim pcol As DataColumn = dt740_236.N4_RendCatColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' The flagged N4_RendCat passes the caller's flag to GetFieldDec and, like every
                ' getter here, stores back only when the object differs.
                Dim plngRet As Decimal = Me.GetFieldDec(plngObjValue, pcol.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
        End Property

        Public Property N4_RendRiv() As Long
            Get
                Dim pcol As DataColumn = dt740_236.N4_RendRivColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                ' N4_RendRiv reads through GetFieldlong with False. Its Long result holds no
                ' fractional part, whatever the cell holds.
                Dim plngRet As Long = Me.GetFieldlong(plngObjValue, pcol.ColumnName, False)
                If Not Object.Equals(Me.Item(pcol), plngObjValue) Then Me.Item(pcol) = plngObjValue
                Return plngRet
            End Get
            Set(ByVal Value As Long)
                Dim pcol As DataColumn = dt740_236.N4_RendRivColumn
                Dim plngObjValue As Object = Me.Item(pcol)
                Me.SetField(plngObjValue, Value, pcol.ColumnName)
                ' Like every setter here, this one ends with an unconditional store. This line is
                ' therefore where any exception from the DataRow indexer surfaces for N4_RendRiv.
                Me.Item(pcol) = plngObjValue
            End Set
        End Property

    End Class

End Class

' Exposes the cells of one row of the dtF24_014 table as typed properties. Decimal columns go
' through GetFieldDec, String columns through GetFieldString and Short columns through
' GetFieldShort. Every getter passes the raw cell in rowObjVal, together with the column's name,
' to the matching helper, and writes rowObjVal back to the cell only when it no longer equals the
' cell. Every setter hands the current cell and the new value to SetField and then stores
' rowObjVal into the cell unconditionally. Decimal columns also get a read-only overload that
' forwards a bolNegative flag to GetFieldDec in place of the fixed False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_014Row
        Inherits DataRowBase

        '- DICHIARAZIONE 

        Public Property DebSZ4() As Decimal
            Get
                ' Each getter follows the same order: fetch the cell into rowObjVal, pass it with
                ' the column's name to a GetField helper, then store rowObjVal back into the same
                ' column if it differs from the cell. The store comes after the helper call, so a
                ' changed column ends up holding whatever rowObjVal holds at that point.
                Dim coldtF24_014 = dtF24_014.DebSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ4Column.ColumnName, False)
                ' Because this store is skipped when nothing changed, a plain read does not assign
                ' the column through the DataRow indexer. The table's column-change events fire
                ' on writes, not on plain reads, and a column marked ReadOnly makes the getter
                ' throw only when rowObjVal differs from the cell.
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                ' The setter reads the current cell before converting anything, so SetField sees
                ' both the old content and the new Value. The assignment three lines down stores
                ' rowObjVal, not Value. Value therefore reaches the row only if SetField replaces
                ' rowObjVal, which the language allows only through a ByRef parameter. If
                ' rowObjVal is left untouched, the old cell is written back as it was.
                Dim coldtF24_014 As DataColumn = dtF24_014.DebSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.DebSZ4Column.ColumnName)
                ' Unlike the getter, this assignment runs on every set with no equality check. The
                ' table's ColumnChanging and ColumnChanged events therefore fire even when the
                ' stored value is the same. A column marked ReadOnly makes every call to this
                ' setter throw at this line.
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Has the same steps as the parameterless DebSZ4 getter. The only difference is that the
        ''' caller's flag replaces the literal False. DebSZ4 and DebSZ4(False) pass identical
        ''' arguments to GetFieldDec, so they return the same result for the same cell. This
        ''' overload has no setter, so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property DebSZ4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.DebSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                ' bolNegative is forwarded untouched. Any effect it has on the returned Decimal
                ' comes from GetFieldDec alone.
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ4Column.ColumnName, bolNegative)
                ' Object.Equals compares two boxed Decimals by value, not by scale. For example, a
                ' cell holding 5D and a rowObjVal of 5.00D count as equal, so no write happens. A
                ' cell holding DBNull is also left alone when rowObjVal is still DBNull, because
                ' DBNull.Value is a single shared instance.
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Mirrors DebSZ4 against CreSZ4Column. Each accessor names its column twice, once for the
        ''' cell and once for the ColumnName passed to the helper. When a property is copied for a
        ''' new column, both references must change, or the helper gets the name of a different
        ''' column than the cell it converts.
        ''' </summary>
        Public Property CreSZ4() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                ' The column name is taken from the column object at call time rather than from a
                ' literal. Renaming the column in the table changes what the helper receives
                ' without any edit here.
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ4Column.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.CreSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.CreSZ4Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        Public ReadOnly Property CreSZ4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ4Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Returns only what is stored in TotaleEColumn. Nothing in this class computes it from the
        ''' Deb or Cre columns, so any relation between them is kept by whatever code writes these
        ''' properties.
        ''' </summary>
        Public Property TotaleE() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.TotaleEColumn
                Dim rowObjVal = Me(coldtF24_014)
                ' Uses the same fixed False as the other parameterless Decimal getters. The
                ' TotaleE(bolNegative) overload below is the only way to pass True.
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.TotaleEColumn.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.TotaleEColumn
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.TotaleEColumn.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        Public ReadOnly Property TotaleE(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.TotaleEColumn
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.TotaleEColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Same accessor pair as TotaleE, bound to TotaleFColumn. It is likewise read and written
        ''' as a stored cell, not derived from other columns.
        ''' </summary>
        Public Property TotaleF() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.TotaleFColumn
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.TotaleFColumn.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.TotaleFColumn
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.TotaleFColumn.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        Public ReadOnly Property TotaleF(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.TotaleFColumn
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.TotaleFColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' SegnoEF is a String column. GetFieldString takes no sign flag, so unlike the Decimal
        ''' properties it has no bolNegative overload.
        ''' </summary>
        Public Property SegnoEF() As String
            Get
                Dim coldtF24_014 = dtF24_014.SegnoEFColumn
                Dim rowObjVal = Me(coldtF24_014)
                ' The string helper receives only the cell and the column name. Any handling of
                ' DBNull or padding for this column depends on GetFieldString, and the write-back
                ' below keeps whatever it leaves in rowObjVal.
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.SegnoEFColumn.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.SegnoEFColumn
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.SegnoEFColumn.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' SaldoEF is stored independently of SegnoEF. Neither getter reads the other column, so a
        ''' value set here carries no sign taken from SegnoEF.
        ''' </summary>
        Public Property SaldoEF() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.SaldoEFColumn
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.SaldoEFColumn.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.SaldoEFColumn
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.SaldoEFColumn.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of SaldoEF that forwards bolNegative in place of False. It shares the
        ''' cell and the conditional write-back with the parameterless getter, so calling either can
        ''' update the stored value.
        ''' </summary>
        Public ReadOnly Property SaldoEF(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.SaldoEFColumn
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.SaldoEFColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        '- SEZIONE IV 
        Public Property EnteSZ5() As String
            Get
                ' The SZ5 properties are one column set: Ente, Trib, Rat and Per as String, Deb
                ' and Cre as Decimal with bolNegative overloads, Ravv, ImmVar, Acc and Sal as
                ' String, and NumImm as Short. The SZ6 properties repeat the same set against
                ' their own columns.
                Dim coldtF24_014 = dtF24_014.EnteSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.EnteSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.EnteSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                ' SetField is called with a String Value here. Which SetField overload runs
                ' follows from the argument types, so changing this property's type can change how
                ' the value is converted.
                SetField(rowObjVal, Value, dtF24_014.EnteSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair as EnteSZ5, bound to TribSZ5Column.
        ''' </summary>
        Public Property TribSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.TribSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.TribSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.TribSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.TribSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to RatSZ5Column. The getter returns the converted
        ''' string, while the cell may be rewritten with rowObjVal.
        ''' </summary>
        Public Property RatSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.RatSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.RatSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.RatSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.RatSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to PerSZ5Column.
        ''' </summary>
        Public Property PerSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.PerSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.PerSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.PerSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.PerSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' First Decimal column of the SZ5 set. It is paired with the DebSZ5(bolNegative) overload
        ''' below, which reads the same cell.
        ''' </summary>
        Public Property DebSZ5() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.DebSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ5Column.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.DebSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.DebSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Differs from the parameterless DebSZ5 only in forwarding bolNegative. Both can write
        ''' back to DebSZ5Column when GetFieldDec replaces rowObjVal.
        ''' </summary>
        Public ReadOnly Property DebSZ5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.DebSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal accessor pair as DebSZ5, bound to CreSZ5Column.
        ''' </summary>
        Public Property CreSZ5() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ5Column.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.CreSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.CreSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Overload of CreSZ5 that forwards bolNegative. With False it passes exactly the arguments
        ''' of the parameterless getter.
        ''' </summary>
        Public ReadOnly Property CreSZ5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ5Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to RavvSZ5Column.
        ''' </summary>
        Public Property RavvSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.RavvSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.RavvSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.RavvSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.RavvSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to ImmVarSZ5Column.
        ''' </summary>
        Public Property ImmVarSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.ImmVarSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.ImmVarSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.ImmVarSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.ImmVarSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to AccSZ5Column.
        ''' </summary>
        Public Property AccSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.AccSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.AccSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.AccSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.AccSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to SalSZ5Column.
        ''' </summary>
        Public Property SalSZ5() As String
            Get
                Dim coldtF24_014 = dtF24_014.SalSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.SalSZ5Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.SalSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.SalSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' The only non-Decimal, non-String type in the SZ5 set. The getter uses GetFieldShort,
        ''' which takes no sign flag, so there is no overload.
        ''' </summary>
        Public Property NumImmSZ5() As Short
            Get
                Dim coldtF24_014 = dtF24_014.NumImmSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim shValue = GetFieldShort(rowObjVal, dtF24_014.NumImmSZ5Column.ColumnName)
                ' Object.Equals also compares the boxed types. For example, a cell holding a boxed
                ' Short 3 and a rowObjVal holding a boxed Integer 3 are not equal, so the cell is
                ' written. On assignment the DataRow converts the value to the column's own type.
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return shValue
            End Get
            Set(ByVal Value As Short)
                Dim coldtF24_014 As DataColumn = dtF24_014.NumImmSZ5Column
                Dim rowObjVal = Me(coldtF24_014)
                ' SetField is given a Short Value. The stored cell is whatever SetField leaves in
                ' rowObjVal, converted by the DataRow to NumImmSZ5Column's type on assignment.
                SetField(rowObjVal, Value, dtF24_014.NumImmSZ5Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property


        '- SEZIONE V 
        Public Property EnteSZ6() As String
            Get
                ' Start of the SZ6 set, which repeats the SZ5 column layout against separate
                ' columns. A change to one set's accessors must be copied to the other by hand.
                Dim coldtF24_014 = dtF24_014.EnteSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.EnteSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.EnteSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                ' SetField receives the column name read from EnteSZ6Column, matching the cell
                ' fetched on the line above.
                SetField(rowObjVal, Value, dtF24_014.EnteSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to TribSZ6Column.
        ''' </summary>
        Public Property TribSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.TribSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.TribSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.TribSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.TribSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to RatSZ6Column.
        ''' </summary>
        Public Property RatSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.RatSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.RatSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.RatSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.RatSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to PerSZ6Column.
        ''' </summary>
        Public Property PerSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.PerSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.PerSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.PerSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.PerSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Decimal column of the SZ6 set. It is paired with the DebSZ6(bolNegative) overload below,
        ''' which reads the same cell.
        ''' </summary>
        Public Property DebSZ6() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.DebSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ6Column.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.DebSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.DebSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec for DebSZ6Column. Any write-back goes to the same
        ''' cell as the parameterless property.
        ''' </summary>
        Public ReadOnly Property DebSZ6(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.DebSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.DebSZ6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal accessor pair, bound to CreSZ6Column.
        ''' </summary>
        Public Property CreSZ6() As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ6Column.ColumnName, False)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
            Set(ByVal Value As Decimal)
                Dim coldtF24_014 As DataColumn = dtF24_014.CreSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.CreSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Overload of CreSZ6 that forwards bolNegative. With False it matches the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property CreSZ6(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim coldtF24_014 = dtF24_014.CreSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim dblValue = GetFieldDec(rowObjVal, dtF24_014.CreSZ6Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return dblValue
            End Get
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to RavvSZ6Column.
        ''' </summary>
        Public Property RavvSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.RavvSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.RavvSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.RavvSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.RavvSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to ImmVarSZ6Column.
        ''' </summary>
        Public Property ImmVarSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.ImmVarSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.ImmVarSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.ImmVarSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.ImmVarSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to AccSZ6Column.
        ''' </summary>
        Public Property AccSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.AccSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.AccSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.AccSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.AccSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to SalSZ6Column.
        ''' </summary>
        Public Property SalSZ6() As String
            Get
                Dim coldtF24_014 = dtF24_014.SalSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.SalSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.SalSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.SalSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Short column of the SZ6 set, read through GetFieldShort. As with NumImmSZ5, a rowObjVal
        ''' of a different boxed numeric type counts as changed and is written back.
        ''' </summary>
        Public Property NumImmSZ6() As Short
            Get
                Dim coldtF24_014 = dtF24_014.NumImmSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim shValue = GetFieldShort(rowObjVal, dtF24_014.NumImmSZ6Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return shValue
            End Get
            Set(ByVal Value As Short)
                Dim coldtF24_014 As DataColumn = dtF24_014.NumImmSZ6Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.NumImmSZ6Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        '- SEZIONE VI 

        Public Property EnteSZ7() As String
            Get
                ' The SZ7 set starts with the same Ente, Trib and Rat String columns as SZ5 and
                ' SZ6. Each is bound to its own SZ7 column.
                Dim coldtF24_014 = dtF24_014.EnteSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.EnteSZ7Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.EnteSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.EnteSZ7Column.ColumnName)
                ' The write is unconditional, so column-change events on EnteSZ7Column fire even
                ' when the string is unchanged.
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to TribSZ7Column.
        ''' </summary>
        Public Property TribSZ7() As String
            Get
                Dim coldtF24_014 = dtF24_014.TribSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.TribSZ7Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                Dim coldtF24_014 As DataColumn = dtF24_014.TribSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.TribSZ7Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pair, bound to RatSZ7Column. It is the last property of this row
        ''' class.
        ''' </summary>
        Public Property RatSZ7() As String
            Get
                Dim coldtF24_014 = dtF24_014.RatSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                Dim strValue = GetFieldString(rowObjVal, dtF24_014.RatSZ7Column.ColumnName)
                If Not Object.Equals(Me(coldtF24_014), rowObjVal) Then Me(coldtF24_014) = rowObjVal
                Return strValue
            End Get
            Set(ByVal Value As String)
                ' The setter reads the cell first so that SetField sees the previous content. As
                ' in every setter here, the value stored is rowObjVal as SetField leaves it.
                Dim coldtF24_014 As DataColumn = dtF24_014.RatSZ7Column
                Dim rowObjVal = Me(coldtF24_014)
                SetField(rowObjVal, Value, dtF24_014.RatSZ7Column.ColumnName)
                Me(coldtF24_014) = rowObjVal
            End Set
        End Property


    End Class

End Class

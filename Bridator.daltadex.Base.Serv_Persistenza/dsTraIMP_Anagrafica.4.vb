' Exposes the columns of one IMP_001 row as typed properties of _IMP_001Row, nested in the
' dsTraIMP_Anagrafica data set. Every getter reads the row's raw cell through the DataRow indexer,
' keyed by a column object held in dtIMP_001, and passes it with that column's name to a
' DataRowBase helper: GetFieldDec for Decimal columns, GetFieldShort for CalcAliIrap. Every setter
' passes the cell, the new value and the name to SetField. Each Decimal column also has a
' read-only overload whose bolNegative flag goes straight to GetFieldDec. The class holds no state
' of its own, so every value lives in the underlying DataRow.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

'''<summary>
'''Represents strongly named DataRow class.
'''</summary>
  Partial Public Class _IMP_001Row
    Inherits DataRowBase

        ''' <summary>
      ''' Represents the strongly named property IRES_2_1.
      ''' </summary>
      Public Property IRES_2_1 As Decimal
            Get
                ' The cell is fetched with the DataColumn overload of the row indexer, so a column
                ' object from another table raises an error instead of matching by name. The
                ' column name travels alongside for the helper's own use. The literal False fixes
                ' the sign handling, so this getter always makes the same call as IRES_2_1(False).
                Return GetFieldDec(Me(dtIMP_001.IRES_2_1Column), dtIMP_001.IRES_2_1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Writing goes through SetField rather than assigning Me(column) directly, so
                ' whatever DataRowBase does on assignment applies to every typed property alike.
                ' At entry SetField receives the cell as it stands before the write, then the new
                ' value, then the column name.
                SetField(Me(dtIMP_001.IRES_2_1Column), value, dtIMP_001.IRES_2_1Column.ColumnName)
            End Set
        End Property
      ''' <summary>
      ''' Visual Basic lets this read-only overload share the name because its parameter list
      ''' differs. For example, row.IRES_2_1(True) passes True to GetFieldDec, while row.IRES_2_1
      ''' and row.IRES_2_1(False) produce identical calls. There is no setter, so writes always use
      ''' the parameterless form.
      ''' </summary>
      Public ReadOnly Property IRES_2_1(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_1Column), dtIMP_001.IRES_2_1Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_2_2.
      ''' </summary>
      Public Property IRES_2_2 As Decimal
            Get
                ' Same shape as IRES_2_1; only the column object taken from dtIMP_001 changes, and
                ' the column name is read from that same object, so the two can never disagree.
                Return GetFieldDec(Me(dtIMP_001.IRES_2_2Column), dtIMP_001.IRES_2_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_2_2Column), value, dtIMP_001.IRES_2_2Column.ColumnName)
            End Set
        End Property
      ''' <summary>
      ''' The flag is forwarded unchanged. How GetFieldDec applies it is decided entirely inside
      ''' DataRowBase, so this overload behaves exactly as IRES_2_1(bolNegative) does for its own
      ''' column.
      ''' </summary>
      Public ReadOnly Property IRES_2_2(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_2Column), dtIMP_001.IRES_2_2Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_2_3.
      ''' </summary>
      Public Property IRES_2_3 As Decimal
            Get
                ' To add a similar column, copy this property and its overload and point all three
                ' calls at the new column object. Leaving one call on the old column would make
                ' the getter and setter disagree.
                Return GetFieldDec(Me(dtIMP_001.IRES_2_3Column), dtIMP_001.IRES_2_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_2_3Column), value, dtIMP_001.IRES_2_3Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_2_3(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_3Column), dtIMP_001.IRES_2_3Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_2_4.
      ''' </summary>
      Public Property IRES_2_4 As Decimal
            Get
                ' Reads go through GetFieldDec on every access rather than through a cached field,
                ' so a value changed through the DataRow indexer elsewhere is seen at once.
                Return GetFieldDec(Me(dtIMP_001.IRES_2_4Column), dtIMP_001.IRES_2_4Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_2_4Column), value, dtIMP_001.IRES_2_4Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_2_4(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_4Column), dtIMP_001.IRES_2_4Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_2_5.
      ''' </summary>
      Public Property IRES_2_5 As Decimal
            Get
                ' The getter, the setter and the overload each repeat the column reference, so
                ' renaming a column in dtIMP_001 means touching all three places.
                Return GetFieldDec(Me(dtIMP_001.IRES_2_5Column), dtIMP_001.IRES_2_5Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_2_5Column), value, dtIMP_001.IRES_2_5Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_2_5(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_5Column), dtIMP_001.IRES_2_5Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_2_6.
      ''' </summary>
      Public Property IRES_2_6 As Decimal
            Get
                ' Last of the IRES_2 group, which runs from IRES_2_1 to IRES_2_6 with one
                ' read/write property and one flagged overload per column.
                Return GetFieldDec(Me(dtIMP_001.IRES_2_6Column), dtIMP_001.IRES_2_6Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_2_6Column), value, dtIMP_001.IRES_2_6Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_2_6(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_2_6Column), dtIMP_001.IRES_2_6Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_1.
      ''' </summary>
      Public Property IRES_1_1 As Decimal
            Get
                ' The IRES_1 group is declared after IRES_2. Declaration order has no effect on
                ' lookup, since each accessor names its own column object, not a position.
                Return GetFieldDec(Me(dtIMP_001.IRES_1_1Column), dtIMP_001.IRES_1_1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_1Column), value, dtIMP_001.IRES_1_1Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_1(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_1Column), dtIMP_001.IRES_1_1Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_2.
      ''' </summary>
      Public Property IRES_1_2 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.IRES_1_2Column), dtIMP_001.IRES_1_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_2Column), value, dtIMP_001.IRES_1_2Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_2(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_2Column), dtIMP_001.IRES_1_2Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_3.
      ''' </summary>
      Public Property IRES_1_3 As Decimal
            Get
                ' Same read path as the IRES_2 properties. False means the result matches
                ' IRES_1_3(False) for the same row.
                Return GetFieldDec(Me(dtIMP_001.IRES_1_3Column), dtIMP_001.IRES_1_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_3Column), value, dtIMP_001.IRES_1_3Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_3(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_3Column), dtIMP_001.IRES_1_3Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_4.
      ''' </summary>
      Public Property IRES_1_4 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.IRES_1_4Column), dtIMP_001.IRES_1_4Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_4Column), value, dtIMP_001.IRES_1_4Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_4(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_4Column), dtIMP_001.IRES_1_4Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_5.
      ''' </summary>
      Public Property IRES_1_5 As Decimal
            Get
                ' Each call evaluates Me(column) afresh, so the result reflects the row's current
                ' version at the moment of the read.
                Return GetFieldDec(Me(dtIMP_001.IRES_1_5Column), dtIMP_001.IRES_1_5Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_5Column), value, dtIMP_001.IRES_1_5Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_5(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_5Column), dtIMP_001.IRES_1_5Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property IRES_1_6.
      ''' </summary>
      Public Property IRES_1_6 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.IRES_1_6Column), dtIMP_001.IRES_1_6Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.IRES_1_6Column), value, dtIMP_001.IRES_1_6Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property IRES_1_6(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.IRES_1_6Column), dtIMP_001.IRES_1_6Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property CalcAliIrap.
      ''' </summary>
      Public Property CalcAliIrap As Short
            Get
                ' CalcAliIrap is the only Short column here. It reads through GetFieldShort, which
                ' takes no sign flag, so it has no bolNegative overload and no column name is
                ' needed beyond the one passed here.
                Return GetFieldShort(Me(dtIMP_001.CalcAliIrapColumn), dtIMP_001.CalcAliIrapColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The Short value goes to the same SetField used by the Decimal properties, so
                ' SetField must accept a Short argument, either directly or by an implicit
                ' conversion that Option Strict Off permits.
                SetField(Me(dtIMP_001.CalcAliIrapColumn), value, dtIMP_001.CalcAliIrapColumn.ColumnName)
            End Set
        End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_1.
      ''' </summary>
      Public Property Ali_2_1 As Decimal
            Get
                ' The Ali groups follow the IRES pattern exactly: a Decimal read/write property
                ' plus a read-only overload taking the sign flag.
                Return GetFieldDec(Me(dtIMP_001.Ali_2_1Column), dtIMP_001.Ali_2_1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_1Column), value, dtIMP_001.Ali_2_1Column.ColumnName)
            End Set
        End Property
      ''' <summary>
      ''' As with the IRES overloads, Ali_2_1(False) and the plain Ali_2_1 getter make the same
      ''' GetFieldDec call.
      ''' </summary>
      Public ReadOnly Property Ali_2_1(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_1Column), dtIMP_001.Ali_2_1Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_2.
      ''' </summary>
      Public Property Ali_2_2 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.Ali_2_2Column), dtIMP_001.Ali_2_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_2Column), value, dtIMP_001.Ali_2_2Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_2_2(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_2Column), dtIMP_001.Ali_2_2Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_3.
      ''' </summary>
      Public Property Ali_2_3 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.Ali_2_3Column), dtIMP_001.Ali_2_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_3Column), value, dtIMP_001.Ali_2_3Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_2_3(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_3Column), dtIMP_001.Ali_2_3Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_4.
      ''' </summary>
      Public Property Ali_2_4 As Decimal
            Get
                ' The column name comes from ColumnName on the column object, not a string
                ' literal, so it follows any rename made in dtIMP_001.
                Return GetFieldDec(Me(dtIMP_001.Ali_2_4Column), dtIMP_001.Ali_2_4Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_4Column), value, dtIMP_001.Ali_2_4Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_2_4(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_4Column), dtIMP_001.Ali_2_4Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_5.
      ''' </summary>
      Public Property Ali_2_5 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.Ali_2_5Column), dtIMP_001.Ali_2_5Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_5Column), value, dtIMP_001.Ali_2_5Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_2_5(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_5Column), dtIMP_001.Ali_2_5Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_2_6.
      ''' </summary>
      Public Property Ali_2_6 As Decimal
            Get
                ' Closes the Ali_2 group, which covers Ali_2_1 to Ali_2_6.
                Return GetFieldDec(Me(dtIMP_001.Ali_2_6Column), dtIMP_001.Ali_2_6Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_2_6Column), value, dtIMP_001.Ali_2_6Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_2_6(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_2_6Column), dtIMP_001.Ali_2_6Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_1_1.
      ''' </summary>
      Public Property Ali_1_1 As Decimal
            Get
                ' The Ali_1 group holds three columns, Ali_1_1 to Ali_1_3, where every other group
                ' here holds six. Code that walks these properties by number must stop at Ali_1_3.
                Return GetFieldDec(Me(dtIMP_001.Ali_1_1Column), dtIMP_001.Ali_1_1Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_1_1Column), value, dtIMP_001.Ali_1_1Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_1_1(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_1_1Column), dtIMP_001.Ali_1_1Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_1_2.
      ''' </summary>
      Public Property Ali_1_2 As Decimal
            Get
                Return GetFieldDec(Me(dtIMP_001.Ali_1_2Column), dtIMP_001.Ali_1_2Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_1_2Column), value, dtIMP_001.Ali_1_2Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_1_2(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dtIMP_001.Ali_1_2Column), dtIMP_001.Ali_1_2Column.ColumnName, bolNegative)
        End Get
      End Property
      ''' <summary>
      ''' Represents the strongly named property Ali_1_3.
      ''' </summary>
      Public Property Ali_1_3 As Decimal
            Get
                ' Final read/write accessor in the row class. Any further column of dtIMP_001
                ' needs its own pair added inside _IMP_001Row, before End Class, to be reachable
                ' through this typed row.
                Return GetFieldDec(Me(dtIMP_001.Ali_1_3Column), dtIMP_001.Ali_1_3Column.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dtIMP_001.Ali_1_3Column), value, dtIMP_001.Ali_1_3Column.ColumnName)
            End Set
        End Property
      Public ReadOnly Property Ali_1_3(bolNegative As Boolean) As Decimal
        Get
            ' The last flagged overload; like the others, it passes bolNegative unchanged and has
            ' no setter.
            Return GetFieldDec(Me(dtIMP_001.Ali_1_3Column), dtIMP_001.Ali_1_3Column.ColumnName, bolNegative)
        End Get
      End Property

    End Class

End Class

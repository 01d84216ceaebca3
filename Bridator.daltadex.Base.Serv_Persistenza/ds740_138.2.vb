' Extends a typed ADO.NET data set with a strongly typed table and row pair for one record layout.
' The table exposes its columns through read-only accessors and wraps the untyped
' DataRowCollection with typed indexing, row creation, adding, removing, enumeration and a
' five-part key lookup. It tells the runtime to build _740_138Row instances, so the rows it
' creates can be cast to that type. Each row caches its owning typed table when it is constructed,
' then routes every property read and write through base-class helpers, passing that table's
' column objects and names. Text fields come back as String and amount fields as Long, and most
' amount properties also have a read-only form that forwards a caller-chosen flag to the reader.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_138
    Inherits DataSetBase

#Region "DataTable"

    Partial Public Class _740_138DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column accessor returns the DataColumn held in its dc field without any lookup,
        ''' so callers get the same column object the row properties use. Index 12 starts with its
        ''' two amount columns, and from index 13 on each index has a Righi_n, a SpesaOnereOld_n and
        ''' a SpesaOnereCorr_n column, in that order.
        ''' </summary>
        Public ReadOnly Property SpesaOnereOld_12Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_12
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_12Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_12
            End Get
        End Property

        ''' <summary>
        ''' For the indexes whose row properties appear below (1 to 4), Righi_n is read as text and
        ''' the two amount columns as Long.
        ''' </summary>
        Public ReadOnly Property Righi_13Column() As DataColumn
            Get
                Return Me.dcRighi_13
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_13Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_13
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_13Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_13
            End Get
        End Property

        Public ReadOnly Property Righi_14Column() As DataColumn
            Get
                Return Me.dcRighi_14
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_14Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_14
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_14Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_14
            End Get
        End Property

        Public ReadOnly Property Righi_15Column() As DataColumn
            Get
                Return Me.dcRighi_15
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_15Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_15
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_15Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_15
            End Get
        End Property

        Public ReadOnly Property Righi_16Column() As DataColumn
            Get
                Return Me.dcRighi_16
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_16Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_16
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_16Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_16
            End Get
        End Property

        Public ReadOnly Property Righi_17Column() As DataColumn
            Get
                Return Me.dcRighi_17
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_17Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_17
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_17Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_17
            End Get
        End Property

        Public ReadOnly Property Righi_18Column() As DataColumn
            Get
                Return Me.dcRighi_18
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_18Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_18
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_18Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_18
            End Get
        End Property

        Public ReadOnly Property Righi_19Column() As DataColumn
            Get
                Return Me.dcRighi_19
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_19Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_19
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_19Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_19
            End Get
        End Property

        Public ReadOnly Property Righi_20Column() As DataColumn
            Get
                Return Me.dcRighi_20
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_20Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_20
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_20Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_20
            End Get
        End Property

        Public ReadOnly Property Righi_21Column() As DataColumn
            Get
                Return Me.dcRighi_21
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_21Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_21
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_21Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_21
            End Get
        End Property

        Public ReadOnly Property Righi_22Column() As DataColumn
            Get
                Return Me.dcRighi_22
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_22Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_22
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_22Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_22
            End Get
        End Property

        Public ReadOnly Property Righi_23Column() As DataColumn
            Get
                Return Me.dcRighi_23
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_23Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_23
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_23Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_23
            End Get
        End Property

        Public ReadOnly Property Righi_24Column() As DataColumn
            Get
                Return Me.dcRighi_24
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_24Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_24
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_24Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_24
            End Get
        End Property

        Public ReadOnly Property Righi_25Column() As DataColumn
            Get
                Return Me.dcRighi_25
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_25Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_25
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_25Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_25
            End Get
        End Property

        Public ReadOnly Property Righi_26Column() As DataColumn
            Get
                Return Me.dcRighi_26
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_26Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_26
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_26Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_26
            End Get
        End Property

        Public ReadOnly Property Righi_27Column() As DataColumn
            Get
                Return Me.dcRighi_27
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_27Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_27
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_27Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_27
            End Get
        End Property

        Public ReadOnly Property Righi_28Column() As DataColumn
            Get
                Return Me.dcRighi_28
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_28Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_28
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_28Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_28
            End Get
        End Property

        Public ReadOnly Property Righi_29Column() As DataColumn
            Get
                Return Me.dcRighi_29
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_29Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_29
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_29Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_29
            End Get
        End Property

        Public ReadOnly Property Righi_30Column() As DataColumn
            Get
                Return Me.dcRighi_30
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_30Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_30
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_30Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_30
            End Get
        End Property

        Public ReadOnly Property Righi_31Column() As DataColumn
            Get
                Return Me.dcRighi_31
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_31Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_31
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_31Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_31
            End Get
        End Property

        Public ReadOnly Property Righi_32Column() As DataColumn
            Get
                Return Me.dcRighi_32
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_32Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_32
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_32Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_32
            End Get
        End Property

        Public ReadOnly Property Righi_33Column() As DataColumn
            Get
                Return Me.dcRighi_33
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_33Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_33
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_33Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_33
            End Get
        End Property

        Public ReadOnly Property Righi_34Column() As DataColumn
            Get
                Return Me.dcRighi_34
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_34Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_34
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_34Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_34
            End Get
        End Property

        Public ReadOnly Property Righi_35Column() As DataColumn
            Get
                Return Me.dcRighi_35
            End Get
        End Property

        Public ReadOnly Property SpesaOnereOld_35Column() As DataColumn
            Get
                Return Me.dcSpesaOnereOld_35
            End Get
        End Property

        Public ReadOnly Property SpesaOnereCorr_35Column() As DataColumn
            Get
                Return Me.dcSpesaOnereCorr_35
            End Get
        End Property

        ''' <summary>
        ''' The Sys_ columns close the column list; Sys_ProcessId and Sys_UserNumber are the last
        ''' two of the five values FindByKey passes to Rows.Find.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Count is the live count of Rows, so it includes rows marked Deleted but not yet
        ''' accepted, while rows taken out with Remove_740_138Row no longer count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index is a zero-based position in Rows; a value below 0, or at or above Count, makes the
        ''' collection throw IndexOutOfRangeException. The cast holds because NewRowFromBuilder
        ''' makes the table's rows _740_138Row instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_138Row
            Get
                Return CType(Me.Rows(index), _740_138Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable

            ' DataTable.Clone copies only the schema, not the rows, into a new instance of this
            ' same class, which is why the cast to _740_138DataTable holds.
            Dim cln As _740_138DataTable = CType(MyBase.Clone(), _740_138DataTable)
            ' InitVars runs on the copy before it is returned, so whatever per-instance setup it
            ' performs belongs to the clone; skipping it would leave that setup undone on the
            ' copy.
            cln.InitVars()
            Return cln

        End Function

        Public Function New_740_138Row() As _740_138Row

            ' NewRow builds the row through NewRowFromBuilder, so the cast succeeds; the row is
            ' detached and is not in the table until it is passed to Add_740_138Row.
            Return CType(Me.NewRow(), _740_138Row)

        End Function

        Public Sub Remove_740_138Row(ByVal row As _740_138Row)

            ' Rows.Remove takes the row out at once, like deleting and then accepting it, so no
            ' Deleted row is left to send back to a data source; a row that is not in this table
            ' raises an exception.
            Me.Rows.Remove(row)

        End Sub

        Public Sub Add_740_138Row(ByVal row As _740_138Row)

            ' Rows.Add attaches a row made by New_740_138Row; a row that already belongs to a
            ' table, or one that breaks a constraint such as a duplicate primary key, makes the
            ' collection throw.
            Me.Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Enumeration runs straight over Rows, so For Each yields every row, including those
            ' marked Deleted, typed as Object; callers cast each item to _740_138Row.
            Return Me.Rows.GetEnumerator()

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            ' The runtime calls this factory whenever the table needs a new row, which is what
            ' makes the results of NewRow, Item and FindByKey castable to _740_138Row.
            Return New _740_138Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            ' Tells the DataTable base which row class this table uses; it has to agree with the
            ' type NewRowFromBuilder returns.
            Return GetType(_740_138Row)

        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_138Row

            ' Rows.Find needs a primary key on the table and matches the array against the key
            ' columns by position, so the order ChiavePadre, ChiaveCustom, ChiaveMov,
            ' Sys_ProcessId, Sys_UserNumber must match the key's column order. If nothing matches
            ' it returns Nothing. A missing key, or an array whose length differs from the number
            ' of key columns, makes Find throw.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_138Row)

        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _740_138Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend keeps construction inside this assembly; rows come from NewRowFromBuilder with
        ''' the builder the runtime supplies.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            ' MyBase.New has already tied the row to its table, so Me.Table is valid here. Every
            ' property below reads its columns from the cached dt740_138, so this assignment must
            ' happen before any property is used.
            Me.dt740_138 = CType(Me.Table, _740_138DataTable)

        End Sub

        ''' <summary>
        ''' Every String property follows this shape. The getter gives GetFieldString the raw cell
        ''' value and the column name. The setter gives SetField the cell, the new value and the
        ''' column name. Any handling of empty or missing values is therefore left to those base
        ''' helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get

                ' Me(column) reads the cell's current version, so on a row marked Deleted this
                ' read throws before GetFieldString is reached.
                Return GetFieldString(Me(Me.dt740_138.FLAGColumn), Me.dt740_138.FLAGColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.FLAGColumn), Value, Me.dt740_138.FLAGColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the five values FindByKey searches
        ''' on. Changing one of them on a row in the table changes the key that finds it, and the
        ''' new key can clash with another row's key.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.ChiavePadreColumn), Me.dt740_138.ChiavePadreColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.ChiavePadreColumn), Value, Me.dt740_138.ChiavePadreColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.ChiaveCustomColumn), Me.dt740_138.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.ChiaveCustomColumn), Value, Me.dt740_138.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveMov() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.ChiaveMovColumn), Me.dt740_138.ChiaveMovColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.ChiaveMovColumn), Value, Me.dt740_138.ChiaveMovColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' CodFis, Cognome, Nome, Telefono and EMail use the same String pattern and take no part
        ''' in FindByKey.
        ''' </summary>
        Public Property CodFis() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.CodFisColumn), Me.dt740_138.CodFisColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.CodFisColumn), Value, Me.dt740_138.CodFisColumn.ColumnName)

            End Set
        End Property

        Public Property Cognome() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.CognomeColumn), Me.dt740_138.CognomeColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.CognomeColumn), Value, Me.dt740_138.CognomeColumn.ColumnName)

            End Set
        End Property

        Public Property Nome() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.NomeColumn), Me.dt740_138.NomeColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.NomeColumn), Value, Me.dt740_138.NomeColumn.ColumnName)

            End Set
        End Property

        Public Property Telefono() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.TelefonoColumn), Me.dt740_138.TelefonoColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.TelefonoColumn), Value, Me.dt740_138.TelefonoColumn.ColumnName)

            End Set
        End Property

        Public Property EMail() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.EMailColumn), Me.dt740_138.EMailColumn.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.EMailColumn), Value, Me.dt740_138.EMailColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Righi_1 is kept as text, unlike the two amount fields that follow it for the same index.
        ''' </summary>
        Public Property Righi_1() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.Righi_1Column), Me.dt740_138.Righi_1Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.Righi_1Column), Value, Me.dt740_138.Righi_1Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Amount fields are Long. The parameterless getter always passes False as the third
        ''' argument to GetFieldlong, so SpesaOnereOld_1 returns the same value as
        ''' SpesaOnereOld_1(False).
        ''' </summary>
        Public Property SpesaOnereOld_1() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_1Column), Me.dt740_138.SpesaOnereOld_1Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                ' The write goes through SetField exactly as the text fields do; the Long value is
                ' passed as it is, and nothing in the setter depends on bolNegative.
                SetField(Me(Me.dt740_138.SpesaOnereOld_1Column), Value, Me.dt740_138.SpesaOnereOld_1Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by taking bolNegative. It is read-only and forwards the
        ''' caller's flag to GetFieldlong, so a caller that needs the True behaviour uses this form,
        ''' for example SpesaOnereOld_1(True).
        ''' </summary>
        Public ReadOnly Property SpesaOnereOld_1(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_1Column), Me.dt740_138.SpesaOnereOld_1Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' SpesaOnereCorr_1 repeats the same pair: a read/write property fixed to False, plus a
        ''' read-only overload that takes the flag.
        ''' </summary>
        Public Property SpesaOnereCorr_1() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_1Column), Me.dt740_138.SpesaOnereCorr_1Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereCorr_1Column), Value, Me.dt740_138.SpesaOnereCorr_1Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_1(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_1Column), Me.dt740_138.SpesaOnereCorr_1Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Indexes 2 and 3 repeat the layout of index 1 exactly, with each property bound to its
        ''' own numbered column of dt740_138; a copy-paste edit must change both the column and its
        ''' ColumnName.
        ''' </summary>
        Public Property Righi_2() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.Righi_2Column), Me.dt740_138.Righi_2Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.Righi_2Column), Value, Me.dt740_138.Righi_2Column.ColumnName)

            End Set
        End Property

        Public Property SpesaOnereOld_2() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_2Column), Me.dt740_138.SpesaOnereOld_2Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereOld_2Column), Value, Me.dt740_138.SpesaOnereOld_2Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_2(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_2Column), Me.dt740_138.SpesaOnereOld_2Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property SpesaOnereCorr_2() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_2Column), Me.dt740_138.SpesaOnereCorr_2Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereCorr_2Column), Value, Me.dt740_138.SpesaOnereCorr_2Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_2(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_2Column), Me.dt740_138.SpesaOnereCorr_2Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property Righi_3() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.Righi_3Column), Me.dt740_138.Righi_3Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.Righi_3Column), Value, Me.dt740_138.Righi_3Column.ColumnName)

            End Set
        End Property

        Public Property SpesaOnereOld_3() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_3Column), Me.dt740_138.SpesaOnereOld_3Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereOld_3Column), Value, Me.dt740_138.SpesaOnereOld_3Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property SpesaOnereOld_3(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_3Column), Me.dt740_138.SpesaOnereOld_3Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property SpesaOnereCorr_3() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_3Column), Me.dt740_138.SpesaOnereCorr_3Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereCorr_3Column), Value, Me.dt740_138.SpesaOnereCorr_3Column.ColumnName)

            End Set
        End Property

        Public ReadOnly Property SpesaOnereCorr_3(ByVal bolNegative As Boolean) As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereCorr_3Column), Me.dt740_138.SpesaOnereCorr_3Column.ColumnName, bolNegative)

            End Get
        End Property

        Public Property Righi_4() As String
            Get

                Return GetFieldString(Me(Me.dt740_138.Righi_4Column), Me.dt740_138.Righi_4Column.ColumnName)

            End Get
            Set(ByVal Value As String)

                SetField(Me(Me.dt740_138.Righi_4Column), Value, Me.dt740_138.Righi_4Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' SpesaOnereOld_4 appears only in its read/write form, which is fixed to False like the
        ''' amount properties above it.
        ''' </summary>
        Public Property SpesaOnereOld_4() As Long
            Get

                Return GetFieldlong(Me(Me.dt740_138.SpesaOnereOld_4Column), Me.dt740_138.SpesaOnereOld_4Column.ColumnName, False)

            End Get
            Set(ByVal Value As Long)

                SetField(Me(Me.dt740_138.SpesaOnereOld_4Column), Value, Me.dt740_138.SpesaOnereOld_4Column.ColumnName)

            End Set
        End Property

    End Class

#End Region

End Class

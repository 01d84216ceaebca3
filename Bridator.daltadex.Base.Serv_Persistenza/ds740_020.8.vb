' Gives typed read and write access to the columns of rows in the 740_020 table of this dataset,
' with one property per column, reaching each column through the dt740_020 table object. Every
' getter hands the cell's raw Object to a base-class helper (GetFieldlong, GetFieldShort or
' GetFieldString) under the column name, and writes it back only if it no longer matches the cell.
' Every setter reads the current cell, passes it and the new value to SetField, then always
' assigns the result to the row. Most Int64 columns also have a read-only overload that forwards a
' bolNegative flag to GetFieldlong. Four Int16 setters accept only a fixed list of codes; any
' other code shows a message box instead of writing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Xml.Serialization
Partial Public Class ds740_020
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_020Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Int64 accessor for C3_ReddColumn; the overload below reads the same column but lets the
        ''' caller choose the sign flag.
        ''' </summary>
        Public Property C3_Redd() As Int64
            Get
                ' Every getter in this class has this shape. It reads the raw Object, lets the
                ' helper convert it under the column name, then assigns the Object back to the
                ' row only if it no longer matches the cell. A plain read is therefore not a
                ' column write: it raises no ColumnChanging or ColumnChanged events and does
                ' not fail where only a write would, such as on a read-only column.
                Dim column As DataColumn = dt740_020.C3_ReddColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_ReddColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                ' The cell is read before SetField so the helper gets both the current stored
                ' Object and the new Int64; SetField's output in localValue, not value itself, is
                ' what ends up in the row.
                Dim column As DataColumn = dt740_020.C3_ReddColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_ReddColumn.ColumnName)
                ' This write is unconditional, unlike the getters' guarded write-back, so every
                ' set raises the row's column-change events and runs column checks, even when the
                ' same number is stored again.
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion to C3_Redd; C3_Redd(False) goes through the helper exactly as the
        ''' plain getter does, so only passing True changes the result.
        ''' </summary>
        Public ReadOnly Property C3_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_ReddColumn
                Dim value As Object = Me(column)
                ' The only difference from the plain getter is that bolNegative reaches
                ' GetFieldlong here, where the plain getter passes a fixed False.
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_ReddColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int16 column read through GetFieldShort, which takes no sign flag, so this column has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property C3_ReddEsteri() As Int16
            Get
                Dim column As DataColumn = dt740_020.C3_ReddEsteriColumn
                Dim value As Object = Me(column)
                Dim retVal As Int16 = Me.GetFieldShort(value, dt740_020.C3_ReddEsteriColumn.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int16)
                ' The check is a substring search on the pipe-separated list, not a numeric range.
                ' For example, 3 becomes "3" and passes, 4 fails, -1 fails because "-1" does not
                ' occur, and 12 fails because no "12" is adjacent in the text. Only the listed
                ' single digits are accepted.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    ' A rejected code leaves the cell unchanged and raises no exception, so the
                    ' caller gets no error back; the user only sees a message box, which blocks
                    ' until it is closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C3_ReddEsteri della tabella 740_020", value.ToString))
                Else
                    ' This branch is the same write path as the unchecked setters, reached only
                    ' after the code passed the list test.
                    Dim column As DataColumn = dt740_020.C3_ReddEsteriColumn
                    Dim localValue As Object = Me(column)
                    Me.SetField(localValue, value, dt740_020.C3_ReddEsteriColumn.ColumnName)
                    Me(column) = localValue
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int64 accessor for C3_RitenColumn, built the same way as C3_Redd: the getter writes back
        ''' only on a mismatch and the setter always writes.
        ''' </summary>
        Public Property C3_Riten() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RitenColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RitenColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_RitenColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_RitenColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_Riten; it has no setter, so writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property C3_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RitenColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_RITAColumn; the name is used exactly as it appears in the column
        ''' object.
        ''' </summary>
        Public Property C3_RITA() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RITAColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RITAColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_RITAColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_RITAColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Passing False gives the same helper call as the plain C3_RITA getter.
        ''' </summary>
        Public ReadOnly Property C3_RITA(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RITAColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RITAColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as C3_Redd, so the getter writes back and raises the column events
        ''' only when the value no longer matches the cell, not on every read.
        ''' </summary>
        Public Property C3_AddReg() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AddRegColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                ' Unlike the getter described above, this setter assigns localValue to the row on
                ' every call, whether or not the stored value changed.
                Dim column As DataColumn = dt740_020.C3_AddRegColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_AddRegColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_AddReg; like the plain getter, it may write back to the cell,
        ''' so even a read can raise column events.
        ''' </summary>
        Public ReadOnly Property C3_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AddRegColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_AccColumn; the column object is fetched once into a local for the
        ''' row indexer, and dt740_020 is queried again for the name passed to the helper.
        ''' </summary>
        Public Property C3_Acc() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AccColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AccColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_AccColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_AccColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Read-only view of C3_Acc with a caller-chosen bolNegative.
        ''' </summary>
        Public ReadOnly Property C3_Acc(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AccColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AccColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_SaldoAddComColumn with the standard guarded-read and
        ''' unconditional-write shape.
        ''' </summary>
        Public Property C3_SaldoAddCom() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_SaldoAddComColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_SaldoAddComColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_SaldoAddComColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_SaldoAddComColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_SaldoAddCom; both getters convert through GetFieldlong under
        ''' the same column name.
        ''' </summary>
        Public ReadOnly Property C3_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_SaldoAddComColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_SaldoAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_AccCorColumn with the standard getter and setter.
        ''' </summary>
        Public Property C3_AccCor() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AccCorColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AccCorColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_AccCorColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_AccCorColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_AccCor.
        ''' </summary>
        Public ReadOnly Property C3_AccCor(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_AccCorColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_AccCorColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int16 code column. Its setter accepts only the codes listed in its check, and the getter
        ''' applies no such check, so a value stored by other means is returned as read.
        ''' </summary>
        Public Property C3_CodTra390() As Int16
            Get
                Dim column As DataColumn = dt740_020.C3_CodTra390Column
                Dim value As Object = Me(column)
                Dim retVal As Int16 = Me.GetFieldShort(value, dt740_020.C3_CodTra390Column.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int16)
                ' Accepted strings are "0", "1" and "2". For example, assigning 3 gives "3", which
                ' is not in "0|1|2", so the message box appears and the cell keeps its previous
                ' value.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C3_CodTra390 della tabella 740_020", value.ToString))
                Else
                    Dim column As DataColumn = dt740_020.C3_CodTra390Column
                    Dim localValue As Object = Me(column)
                    Me.SetField(localValue, value, dt740_020.C3_CodTra390Column.ColumnName)
                    Me(column) = localValue
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int64 accessor for C3_Tra391Column; it has no allowed-list check, so any Int64 goes to
        ''' SetField.
        ''' </summary>
        Public Property C3_Tra391() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Tra391Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Tra391Column.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_Tra391Column
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_Tra391Column.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_Tra391.
        ''' </summary>
        Public ReadOnly Property C3_Tra391(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Tra391Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Tra391Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_QuoReddEseColumn with the standard shape.
        ''' </summary>
        Public Property C3_QuoReddEse() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_QuoReddEseColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_QuoReddEseColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_QuoReddEseColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_QuoReddEseColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_QuoReddEse.
        ''' </summary>
        Public ReadOnly Property C3_QuoReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_QuoReddEseColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_QuoReddEseColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_Ese463Column with the standard shape.
        ''' </summary>
        Public Property C3_Ese463() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Ese463Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Ese463Column.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_Ese463Column
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_Ese463Column.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_Ese463.
        ''' </summary>
        Public ReadOnly Property C3_Ese463(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Ese463Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Ese463Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_RedLav721Column with the standard shape.
        ''' </summary>
        Public Property C3_RedLav721() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RedLav721Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RedLav721Column.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_RedLav721Column
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_RedLav721Column.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_RedLav721.
        ''' </summary>
        Public ReadOnly Property C3_RedLav721(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_RedLav721Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_RedLav721Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C3_Bonus723Column with the standard shape.
        ''' </summary>
        Public Property C3_Bonus723() As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Bonus723Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Bonus723Column.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C3_Bonus723Column
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_Bonus723Column.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C3_Bonus723.
        ''' </summary>
        Public ReadOnly Property C3_Bonus723(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C3_Bonus723Column
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C3_Bonus723Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int16 column with no allowed-list check in its setter, unlike C3_ReddEsteri and
        ''' C3_CodTra390, so every Int16, including negatives, is passed to SetField.
        ''' </summary>
        Public Property C3_GGBonus726() As Int16
            Get
                Dim column As DataColumn = dt740_020.C3_GGBonus726Column
                Dim value As Object = Me(column)
                Dim retVal As Int16 = Me.GetFieldShort(value, dt740_020.C3_GGBonus726Column.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int16)
                Dim column As DataColumn = dt740_020.C3_GGBonus726Column
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_GGBonus726Column.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' String column read through GetFieldString. Its setter passes the string, which may be
        ''' Nothing, straight to SetField, so how empty or missing text is stored depends on that
        ''' helper.
        ''' </summary>
        Public Property C3_DaCU() As String
            Get
                Dim column As DataColumn = dt740_020.C3_DaCUColumn
                Dim value As Object = Me(column)
                Dim retVal As String = Me.GetFieldString(value, dt740_020.C3_DaCUColumn.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As String)
                Dim column As DataColumn = dt740_020.C3_DaCUColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C3_DaCUColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Int16 column with no sign overload and no allowed-list check; reads and writes follow
        ''' the same guarded-read and unconditional-write pattern.
        ''' </summary>
        Public Property NumInsUltRighiSezI() As Int16
            Get
                Dim column As DataColumn = dt740_020.NumInsUltRighiSezIColumn
                Dim value As Object = Me(column)
                Dim retVal As Int16 = Me.GetFieldShort(value, dt740_020.NumInsUltRighiSezIColumn.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int16)
                Dim column As DataColumn = dt740_020.NumInsUltRighiSezIColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.NumInsUltRighiSezIColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Int16 code column whose setter applies the same "0|1|2" substring test as C3_CodTra390.
        ''' </summary>
        Public Property C4_CodPremio() As Int16
            Get
                Dim column As DataColumn = dt740_020.C4_CodPremioColumn
                Dim value As Object = Me(column)
                Dim retVal As Int16 = Me.GetFieldShort(value, dt740_020.C4_CodPremioColumn.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int16)
                ' For example, 2 gives "2", which is found, so the value is written; 5 gives "5",
                ' which is not found, so only the message appears.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C4_CodPremio della tabella 740_020", value.ToString))
                Else
                    Dim column As DataColumn = dt740_020.C4_CodPremioColumn
                    Dim localValue As Object = Me(column)
                    Me.SetField(localValue, value, dt740_020.C4_CodPremioColumn.ColumnName)
                    Me(column) = localValue
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int64 accessor for C4_TassazOrdColumn with the standard shape.
        ''' </summary>
        Public Property C4_TassazOrd() As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_TassazOrdColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_TassazOrdColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C4_TassazOrdColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C4_TassazOrdColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C4_TassazOrd.
        ''' </summary>
        Public ReadOnly Property C4_TassazOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_TassazOrdColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_TassazOrdColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C4_ImpostaSostColumn with the standard shape.
        ''' </summary>
        Public Property C4_ImpostaSost() As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_ImpostaSostColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_ImpostaSostColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C4_ImpostaSostColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C4_ImpostaSostColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C4_ImpostaSost.
        ''' </summary>
        Public ReadOnly Property C4_ImpostaSost(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_ImpostaSostColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_ImpostaSostColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C4_RitenuteColumn with the standard shape.
        ''' </summary>
        Public Property C4_Ritenute() As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_RitenuteColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_RitenuteColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C4_RitenuteColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C4_RitenuteColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C4_Ritenute.
        ''' </summary>
        Public ReadOnly Property C4_Ritenute(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_RitenuteColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_RitenuteColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C4_BenefitColumn with the standard shape.
        ''' </summary>
        Public Property C4_Benefit() As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_BenefitColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_BenefitColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C4_BenefitColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C4_BenefitColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C4_Benefit.
        ''' </summary>
        Public ReadOnly Property C4_Benefit(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_BenefitColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_BenefitColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' Int64 accessor for C4_BenefitTassOrdColumn with the standard shape.
        ''' </summary>
        Public Property C4_BenefitTassOrd() As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_BenefitTassOrdColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_BenefitTassOrdColumn.ColumnName, False)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As Int64)
                Dim column As DataColumn = dt740_020.C4_BenefitTassOrdColumn
                Dim localValue As Object = Me(column)
                Me.SetField(localValue, value, dt740_020.C4_BenefitTassOrdColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
        ''' <summary>
        ''' Sign-flag overload for C4_BenefitTassOrd.
        ''' </summary>
        Public ReadOnly Property C4_BenefitTassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Dim column As DataColumn = dt740_020.C4_BenefitTassOrdColumn
                Dim value As Object = Me(column)
                Dim retVal As Int64 = Me.GetFieldlong(value, dt740_020.C4_BenefitTassOrdColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
        End Property

        ''' <summary>
        ''' String column read through GetFieldString with the same guarded write-back as the
        ''' numeric getters.
        ''' </summary>
        Public Property C4_BarTassord() As String
            Get
                Dim column As DataColumn = dt740_020.C4_BarTassordColumn
                Dim value As Object = Me(column)
                Dim retVal As String = Me.GetFieldString(value, dt740_020.C4_BarTassordColumn.ColumnName)
                If Not Object.Equals(Me(column), value) Then Me(column) = value
                Return retVal
            End Get
            Set(value As String)
                Dim column As DataColumn = dt740_020.C4_BarTassordColumn
                Dim localValue As Object = Me(column)
                ' The assignment always runs, so setting C4_BarTassord to its current text still
                ' raises column-change events and marks the row according to the DataRow's usual
                ' rules.
                Me.SetField(localValue, value, dt740_020.C4_BarTassordColumn.ColumnName)
                Me(column) = localValue
            End Set
        End Property
    End Class

End Class

' Exposes each column of the 740_221 table as a typed property on its row, so callers read and
' write cells as String, Short or Decimal instead of raw Object. Each getter takes the raw cell,
' converts it with the base row's GetFieldString, GetFieldShort or GetFieldDec, and writes the
' cell back only if the converter left a different object in its variable. Each setter that stores
' a value reads the old cell, hands it and the new value to SetField(Of T), and writes the result
' back. The column objects all come from dt740_221, so it has to be available before any accessor
' is used. The four F_Parent setters first check the value against a fixed list of codes and
' refuse any other value with a message box.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' All plain accessors in this row have the same shape. The getter hands the raw cell to a
        ''' base-class converter, and the setter hands the raw cell and the new value to SetField.
        ''' The setter then always assigns the cell; the getter does so only if the value changed.
        ''' </summary>
        Public Property LD641_CodFis() As String
            Get
                ' oCol is fetched once and used for the read, the comparison and any write, so all
                ' three address the same cell of this row.
                Dim oCol as DataColumn = dt740_221.LD641_CodFisColumn
                ' The row indexer returns the stored Object as it is, which is DBNull.Value for an
                ' empty cell; turning that into a String is left entirely to the base class.
                Dim value As Object = Me(oCol)
                ' The converter receives the column name as well as the raw value. Its return
                ' value becomes the property's result, whether or not the cell is written back
                ' afterwards.
                Dim str As String = MyBase.GetFieldString(value, dt740_221.LD641_CodFisColumn.ColumnName)
                ' A read assigns the cell back only when value no longer matches it. A plain read
                ' therefore raises none of the table's ColumnChanging and ColumnChanged events.
                ' Whatever value holds after GetFieldString is what stays stored.
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                ' The caller gets the converter's result, not a fresh read of the cell, so a
                ' write-back just above does not change what is returned.
                Return str
            End Get
            Set
                ' The setter follows the same lookup as the getter, so both sides of the property
                ' always work on the same column object.
                Dim oCol as DataColumn = dt740_221.LD641_CodFisColumn
                ' The old content is read first because SetField receives it together with the
                ' typed new value and leaves the result to be stored in value2.
                Dim value2 As Object = Me(oCol)
                ' The type argument matches the property type, so one base method serves the
                ' String, Short and Decimal columns of this row.
                MyBase.SetField(Of String)(value2, value, dt740_221.LD641_CodFisColumn.ColumnName)
                ' This assignment runs even when value2 still equals the old content, so a set
                ' with an unchanged value still goes through the row's indexer setter and the
                ' table's column events.
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as LD641_CodFis but on its own column. No list check is made,
        ''' so any string that SetField accepts reaches the cell.
        ''' </summary>
        Public Property LD642_VedIstruz() As String
            Get
                Dim oCol as DataColumn = dt740_221.LD642_VedIstruzColumn
                Dim value As Object = Me(oCol)
                ' Only the column name differs from the other string getters, so a change to the
                ' conversion rule belongs in GetFieldString, not here.
                Dim str As String = MyBase.GetFieldString(value, dt740_221.LD642_VedIstruzColumn.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.LD642_VedIstruzColumn
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.LD642_VedIstruzColumn.ColumnName)
                ' As in every setter, the write-back is unconditional, so a caller assigning the
                ' same text still causes a row assignment.
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string accessor: GetFieldString on read and SetField(Of String) on write are the
        ''' only steps between the caller and the cell.
        ''' </summary>
        Public Property LD643_CompNoCarFeC() As String
            Get
                Dim oCol as DataColumn = dt740_221.LD643_CompNoCarFeCColumn
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.LD643_CompNoCarFeCColumn.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.LD643_CompNoCarFeCColumn
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.LD643_CompNoCarFeCColumn.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' First Short accessor. The getter converts through GetFieldShort, and the setter passes
        ''' Short as SetField's type argument, so the caller's number reaches SetField still typed
        ''' as Short.
        ''' </summary>
        Public Property F_CalcFam() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_CalcFamColumn
                Dim value As Object = Me(oCol)
                ' No default is applied in this getter, so the number returned for an empty cell
                ' depends on GetFieldShort alone.
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_CalcFamColumn.ColumnName)
                ' Object.Equals compares the boxed contents. If the converter leaves value as the
                ' same boxed Short, for example 3, the test is equal and nothing is written.
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CalcFamColumn
                Dim value2 As Object = Me(oCol)
                ' There is no range check here, so any Short from -32768 to 32767 is passed on and
                ' SetField alone decides what is stored.
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_CalcFamColumn.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' No check here ties this column to F_NumMesC or to any other field; each accessor reads
        ''' and writes only its own cell.
        ''' </summary>
        Public Property F_CodFisC() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_CodFisCColumn
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_CodFisCColumn.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CodFisCColumn
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_CodFisCColumn.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor with the same unchecked path as F_CalcFam; its value is never compared
        ''' with any other column in this class.
        ''' </summary>
        Public Property F_NumMesC() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMesCColumn
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMesCColumn.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMesCColumn
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMesCColumn.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' The getter has no list check, so a code that reached the cell by another path, such as a
        ''' fill from the database, is returned even if the setter would refuse it.
        ''' </summary>
        Public Property F_Parent1() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_Parent1Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_Parent1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                ' The value is matched against each code of the list, so only a complete
                ' two-character code or an empty string passes, not a piece such as the separator.
                ' Assigning Nothing skips the check like an empty string and is stored, which
                ' clears the column.
                If value <> "" AndAlso Array.IndexOf("  |F1|1D".Split("|"c), value) < 0 Then
		            ' value.ToString runs only here, where value is a non-empty string, so it is
		            ' never called on Nothing. After the message the setter returns normally: the
		            ' cell keeps its old content and the caller gets no exception or flag.
		            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent1 della tabella 740_221", value.ToString))
		        Else
                    ' Accepted codes take the same SetField path as the unchecked accessors. For
                    ' example "1D" is found at index 2 of the three-entry array and reaches this
                    ' branch, while "f1" is refused because Array.IndexOf matches
                    ' case-sensitively.
                    Dim oCol as DataColumn = dt740_221.F_Parent1Column
                    Dim value2 As Object = Me(oCol)
                    MyBase.SetField(Of String)(value2, value, dt740_221.F_Parent1Column.ColumnName)
                    Me(oCol) = value2
		        End If
            End Set
        End Property
        
        ''' <summary>
        ''' From here the accessors carry a numeric suffix. F_CodFis1, F_NumMes1, F_DetrazCalc1,
        ''' F_FlagDetr1, F_AffidaCalc1 and F_NumMesMarMax1 each map to their own column, with no
        ''' checks across them.
        ''' </summary>
        Public Property F_CodFis1() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_CodFis1Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_CodFis1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CodFis1Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_CodFis1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor for the suffix-1 group; like the other Short columns it has no range
        ''' check of its own.
        ''' </summary>
        Public Property F_NumMes1() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMes1Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMes1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMes1Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMes1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' The settable Decimal accessor always calls GetFieldDec with False as the third argument;
        ''' the read-only overload of the same name is the only way to pass True.
        ''' </summary>
        Public Property F_DetrazCalc1() As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc1Column
                Dim value As Object = Me(oCol)
                ' The literal False fixes the flag for the parameterless read, so
                ' row.F_DetrazCalc1 and row.F_DetrazCalc1(False) give the same result.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc1Column.ColumnName, false)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc1Column
                Dim value2 As Object = Me(oCol)
                ' SetField(Of Decimal) takes no flag, so bolNegative affects only reads; a value
                ' stored here is the same whichever overload is later used to read it.
                MyBase.SetField(Of Decimal)(value2, value, dt740_221.F_DetrazCalc1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks this overload when an argument is given, as in
        ''' row.F_DetrazCalc1(True), and the settable property when none is given; this one has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc1(bolNegative as Boolean) As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc1Column
                Dim value As Object = Me(oCol)
                ' bolNegative is forwarded unchanged; this getter adds no logic of its own around
                ' GetFieldDec.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc1Column.ColumnName, bolNegative)
                ' This overload also writes the cell back only when it changed, so like the plain
                ' getter it raises no column events on a plain read.
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
        End Property
        
        ''' <summary>
        ''' String accessor with no list check, unlike the F_Parent columns, so any string goes
        ''' straight to SetField.
        ''' </summary>
        Public Property F_FlagDetr1() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_FlagDetr1Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_FlagDetr1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_FlagDetr1Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_FlagDetr1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string accessor; no value here is checked against F_FlagDetr1 or any other column
        ''' of the group.
        ''' </summary>
        Public Property F_AffidaCalc1() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc1Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_AffidaCalc1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc1Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_AffidaCalc1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor. Nothing in this class compares it with F_NumMes1, so no relation between
        ''' the two is enforced here.
        ''' </summary>
        Public Property F_NumMesMarMax1() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax1Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMesMarMax1Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax1Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMesMarMax1Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' F_Parent2's list is wider than F_Parent1's: it adds "F ", "A " and "FD", so a value
        ''' accepted here can still be refused by F_Parent1.
        ''' </summary>
        Public Property F_Parent2() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_Parent2Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_Parent2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                ' Single-letter codes are padded to two characters with a trailing space, matching
                ' the blank pair at the start of the list. Because each code is matched whole, a
                ' letter without its padding space is refused.
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
		            ' Refusal example: "F" alone is not among the six entries "  ", "F ", "A ",
		            ' "FD", "F1" and "1D", so IndexOf returns -1 and only this message runs,
		            ' leaving the cell untouched.
		            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent2 della tabella 740_221", value.ToString))
		        Else
                    ' The blank code of two spaces is a list entry and passes, whereas a single
                    ' space is non-empty and absent from the list, so it is refused.
                    Dim oCol as DataColumn = dt740_221.F_Parent2Column
                    Dim value2 As Object = Me(oCol)
                    MyBase.SetField(Of String)(value2, value, dt740_221.F_Parent2Column.ColumnName)
                    Me(oCol) = value2
		        End If
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the suffix-2 accessors, which repeat the suffix-1 shapes on their own columns.
        ''' </summary>
        Public Property F_CodFis2() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_CodFis2Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_CodFis2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CodFis2Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_CodFis2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor for the suffix-2 group; any Short is passed to SetField unchecked.
        ''' </summary>
        Public Property F_NumMes2() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMes2Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMes2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMes2Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMes2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter passes False to GetFieldDec; the read-only overload below
        ''' forwards the caller's flag instead.
        ''' </summary>
        Public Property F_DetrazCalc2() As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc2Column
                Dim value As Object = Me(oCol)
                ' Because the flag is fixed here, reading through this property never gives the
                ' result that GetFieldDec would give with True.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc2Column.ColumnName, false)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc2Column
                Dim value2 As Object = Me(oCol)
                ' The write ignores the read flag entirely, so one stored Decimal serves both
                ' overloads.
                MyBase.SetField(Of Decimal)(value2, value, dt740_221.F_DetrazCalc2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that forwards bolNegative to GetFieldDec. It writes the cell back
        ''' only when the value changed, like every other getter.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc2(bolNegative as Boolean) As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc2Column
                Dim value As Object = Me(oCol)
                ' Only the flag differs from the parameterless getter; the column, the comparison
                ' and the write-back are identical.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc2Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
        End Property
        
        ''' <summary>
        ''' String accessor with no allowed-value list; any text that SetField accepts is stored.
        ''' </summary>
        Public Property F_FlagDetr2() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_FlagDetr2Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_FlagDetr2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_FlagDetr2Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_FlagDetr2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string accessor; it touches only its own column.
        ''' </summary>
        Public Property F_AffidaCalc2() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc2Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_AffidaCalc2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc2Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_AffidaCalc2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor. Any bound on it compared with F_NumMes2 is not enforced in this class.
        ''' </summary>
        Public Property F_NumMesMarMax2() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax2Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMesMarMax2Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax2Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMesMarMax2Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Relationship code for the third slot. Its allowed list and whole-code check are the same
        ''' as in F_Parent2 and F_Parent4.
        ''' </summary>
        Public Property F_Parent3() As String
            Get
                ' The getter returns the stored text without checking it against the setter's
                ' list.
                Dim oCol as DataColumn = dt740_221.F_Parent3Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_Parent3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                ' Nothing assigned here skips the check and clears the column. Only a full
                ' code of the list, or an empty string, passes.
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
		            ' After the message the setter ends without writing, so a refused value leaves
		            ' whatever F_Parent3 held before.
		            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent3 della tabella 740_221", value.ToString))
		        Else
                    ' This branch is reached for an empty string, Nothing or one of the six codes,
                    ' for example "FD" at index 3.
                    Dim oCol as DataColumn = dt740_221.F_Parent3Column
                    Dim value2 As Object = Me(oCol)
                    MyBase.SetField(Of String)(value2, value, dt740_221.F_Parent3Column.ColumnName)
                    Me(oCol) = value2
		        End If
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the suffix-3 accessors, each mapping to its own column with no check across
        ''' them.
        ''' </summary>
        Public Property F_CodFis3() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_CodFis3Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_CodFis3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CodFis3Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_CodFis3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor for the suffix-3 group, with no range check of its own.
        ''' </summary>
        Public Property F_NumMes3() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMes3Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMes3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMes3Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMes3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' The settable property always reads with the flag False; callers needing True must use
        ''' F_DetrazCalc3(True).
        ''' </summary>
        Public Property F_DetrazCalc3() As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc3Column
                Dim value As Object = Me(oCol)
                ' The fixed False makes row.F_DetrazCalc3 equivalent to row.F_DetrazCalc3(False).
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc3Column.ColumnName, false)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc3Column
                Dim value2 As Object = Me(oCol)
                ' The stored value does not depend on which read overload is used later.
                MyBase.SetField(Of Decimal)(value2, value, dt740_221.F_DetrazCalc3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload forwarding bolNegative to GetFieldDec. Like the plain getter, it also
        ''' assigns the cell back only when the value changed.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc3(bolNegative as Boolean) As Decimal
            Get
                ' The column object is looked up again here, so both overloads always address the
                ' same column.
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc3Column
                Dim value As Object = Me(oCol)
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
        End Property
        
        ''' <summary>
        ''' String accessor with no allowed-value list, unlike F_Parent3.
        ''' </summary>
        Public Property F_FlagDetr3() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_FlagDetr3Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_FlagDetr3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_FlagDetr3Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_FlagDetr3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string accessor for the suffix-3 group.
        ''' </summary>
        Public Property F_AffidaCalc3() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc3Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_AffidaCalc3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_AffidaCalc3Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_AffidaCalc3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor; it is not compared with F_NumMes3 in this class.
        ''' </summary>
        Public Property F_NumMesMarMax3() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax3Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMesMarMax3Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMesMarMax3Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMesMarMax3Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Relationship code for the fourth slot. Its list and whole-code check are the same as in
        ''' F_Parent2 and F_Parent3.
        ''' </summary>
        Public Property F_Parent4() As String
            Get
                ' As with the other F_Parent getters, a value loaded by another path is returned
                ' even if it is outside the list.
                Dim oCol as DataColumn = dt740_221.F_Parent4Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_Parent4Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                ' Nothing assigned here skips the check and clears the column. Only a full
                ' code of the list, or an empty string, passes.
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
		            ' The message names F_Parent4, and the refused value leaves the cell unchanged
		            ' with no exception raised.
		            MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F_Parent4 della tabella 740_221", value.ToString))
		        Else
                    ' Reached for an empty string, Nothing, or an exact code such as "A " with its
                    ' trailing space; "A" without the space is refused above.
                    Dim oCol as DataColumn = dt740_221.F_Parent4Column
                    Dim value2 As Object = Me(oCol)
                    MyBase.SetField(Of String)(value2, value, dt740_221.F_Parent4Column.ColumnName)
                    Me(oCol) = value2
		        End If
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the suffix-4 accessors, with the same unchecked string path as the earlier
        ''' groups.
        ''' </summary>
        Public Property F_CodFis4() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_CodFis4Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_CodFis4Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_CodFis4Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_CodFis4Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor for the suffix-4 group; SetField alone decides what is stored.
        ''' </summary>
        Public Property F_NumMes4() As Short
            Get
                Dim oCol as DataColumn = dt740_221.F_NumMes4Column
                Dim value As Object = Me(oCol)
                Dim intVal As Short = MyBase.GetFieldShort(value, dt740_221.F_NumMes4Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return intVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_NumMes4Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of Short)(value2, value, dt740_221.F_NumMes4Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' The settable property always reads with the flag False, and the read-only overload below
        ''' forwards the caller's flag.
        ''' </summary>
        Public Property F_DetrazCalc4() As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc4Column
                Dim value As Object = Me(oCol)
                ' The fixed False here means only F_DetrazCalc4(True) gives GetFieldDec's other
                ' result.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc4Column.ColumnName, false)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc4Column
                Dim value2 As Object = Me(oCol)
                ' The write takes no flag, so one stored Decimal serves both read overloads.
                MyBase.SetField(Of Decimal)(value2, value, dt740_221.F_DetrazCalc4Column.ColumnName)
                Me(oCol) = value2
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload forwarding bolNegative to GetFieldDec. Like the plain getter, it also
        ''' assigns the cell back only when the value changed.
        ''' </summary>
        Public ReadOnly Property F_DetrazCalc4(bolNegative as Boolean) As Decimal
            Get
                Dim oCol as DataColumn = dt740_221.F_DetrazCalc4Column
                Dim value As Object = Me(oCol)
                ' Only the flag differs from the parameterless getter; the column and the
                ' write-back rule are the same.
                Dim decVal As Decimal = MyBase.GetFieldDec(value, dt740_221.F_DetrazCalc4Column.ColumnName, bolNegative)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return decVal
            End Get
        End Property
        
        ''' <summary>
        ''' String accessor with no allowed-value list; any string goes to SetField.
        ''' </summary>
        Public Property F_FlagDetr4() As String
            Get
                Dim oCol as DataColumn = dt740_221.F_FlagDetr4Column
                Dim value As Object = Me(oCol)
                Dim str As String = MyBase.GetFieldString(value, dt740_221.F_FlagDetr4Column.ColumnName)
                If Not Object.Equals(Me(oCol), value) Then Me(oCol) = value
                Return str
            End Get
            Set
                Dim oCol as DataColumn = dt740_221.F_FlagDetr4Column
                Dim value2 As Object = Me(oCol)
                MyBase.SetField(Of String)(value2, value, dt740_221.F_FlagDetr4Column.ColumnName)
                ' The unconditional write-back matches every other setter, so an unchanged value
                ' still passes through the row's indexer setter.
                Me(oCol) = value2
            End Set
        End Property
        
    End Class
    
End Class

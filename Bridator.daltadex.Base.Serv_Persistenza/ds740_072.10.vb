Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_072
    Inherits DataSetBase
    
    Partial Public Class _740_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each accessor in this class looks up its column through dt740_072, so that reference
        ''' must already point at the _740_072DataTable the row belongs to. The column objects it
        ''' returns are the keys the row indexer uses for every read, comparison and write below.
        ''' </summary>
        Public Property VarAumVal41() As Long
            Get
                ' If the row is in the Deleted state, this read throws
                ' DeletedRowInaccessibleException before the helper runs. The same holds for
                ' every accessor in this class.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal41Column)

                ' False requests no negative handling. So this getter and VarAumVal41(False)
                ' return the same number for the same cell.
                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal41Column.ColumnName, False)

                ' The getter writes objV back into the cell only when it no longer matches the
                ' cell, so a plain read is not a write: no ColumnChanging or ColumnChanged event
                ' fires, and a read-only column does not make the get throw. If the helper did
                ' change objV, the cell takes the new value. Every getter below ends with the
                ' same conditional write-back, so these rules apply to all of them.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal41Column), objV) Then Me(Me.dt740_072.VarAumVal41Column) = objV
                ' lng is computed before the write-back and is not touched by it, so the caller
                ' gets the helper's number even when the cell has just been rewritten. If the
                ' write-back throws, for example from a ColumnChanging handler, the exception
                ' takes the place of the return.
                Return lng
            End Get
            Set
                ' The setter reads the current cell first and passes it to the helper together
                ' with Value, then stores whatever objV holds afterwards. The helper therefore
                ' sees both the old contents and the new value.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal41Column)

                ' Of Long matches the property type. If the column type changes, change the
                ' type argument and the property type together.
                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal41Column.ColumnName)

                ' This assignment raises ColumnChanging. If a handler throws, the exception
                ' reaches the caller of the setter and the cell keeps its earlier contents.
                Me(Me.dt740_072.VarAumVal41Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Parameterised overload for callers that need the sign handled on read. It has no
        ''' setter; writes go through the parameterless property, whose SetField call takes no
        ''' sign argument.
        ''' </summary>
        Public ReadOnly Property VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload repeats the whole read on its own. Calling VarAumVal41 and then
                ' VarAumVal41(True) reads the cell twice, and each call makes its own comparison
                ' and possible write-back.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal41Column)

                ' The caller's flag is forwarded unchanged, so what True changes is decided by
                ' GetFieldlong alone.
                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal41Column.ColumnName, bolNegative)

                ' What is written back is objV, never lng. The flag therefore shapes only the
                ' returned number: passing True cannot by itself change what is stored, and the
                ' cell differs afterwards only if the helper altered objV.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal41Column), objV) Then Me(Me.dt740_072.VarAumVal41Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' Code properties pass no sign argument, because GetFieldString takes only the value
        ''' and the column name. Value 41 has no code property. From 43 onward each number has a
        ''' code, a value and a signed-value accessor, except 45, which also has a flag.
        ''' </summary>
        Public Property VarAumCod43() As String
            Get
                ' Code getters take the same three steps as the value getters, but the caller
                ' receives a String while objV keeps the raw cell, which can be DBNull when the
                ' column allows nulls.
                Dim objV As Object = Me(Me.dt740_072.VarAumCod43Column)

                ' The returned text is what GetFieldString makes of objV, not the raw cell, so
                ' reading the column through the indexer can give a different object.
                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod43Column.ColumnName)

                ' Reading a code writes it back only when it changed, so the event and
                ' read-only rules of the value getters apply to code columns as well.
                If Not Object.Equals(Me(Me.dt740_072.VarAumCod43Column), objV) Then Me(Me.dt740_072.VarAumCod43Column) = objV
                Return _string
            End Get
            Set
                ' Nothing in this setter writes the cell before the final assignment, so if
                ' SetField throws, the row keeps its earlier contents and no change event fires.
                Dim objV As Object = Me(Me.dt740_072.VarAumCod43Column)

                ' Setting a code and then its value are two separate edits, each raising its own
                ' ColumnChanging and ColumnChanged. To treat them as one change, wrap both sets in
                ' BeginEdit and EndEdit on the row; CancelEdit then undoes both.
                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod43Column.ColumnName)

                ' The code column's own rules are enforced here. If the helper leaves a null
                ' and the column has AllowDBNull set to False, the indexer throws
                ' NoNullAllowedException. A string longer than the column's MaxLength throws
                ' ArgumentException.
                Me(Me.dt740_072.VarAumCod43Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' VarAumVal43 and VarAumCod43 are separate columns. Each setter writes only its own
        ''' column, so setting one never clears or changes the other.
        ''' </summary>
        Public Property VarAumVal43() As Long
            Get
                ' A getter's write-back changes the row like any other edit: an Unchanged row
                ' becomes Modified and will be picked up as a change by a later update, even
                ' though the caller only read a property.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal43Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal43Column.ColumnName, False)

                ' Object.Equals compares the boxed type as well as the number. A boxed Long 5 and
                ' a boxed Integer 5 are not equal, so if objV came back holding another numeric
                ' type the write-back would run with the number unchanged, and the column would
                ' convert the value to its own type on storing.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal43Column), objV) Then Me(Me.dt740_072.VarAumVal43Column) = objV
                Return lng
            End Get
            Set
                ' Unlike the getters, the setter assigns without comparing first, so setting
                ' VarAumVal43 to the value it already holds still goes through the indexer and
                ' still raises ColumnChanging and ColumnChanged.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal43Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal43Column.ColumnName)

                Me(Me.dt740_072.VarAumVal43Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks between the two VarAumVal43 properties by argument count: row.VarAumVal43
        ''' reaches the read-write form and row.VarAumVal43(True) reaches this one.
        ''' </summary>
        Public ReadOnly Property VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal43Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal43Column.ColumnName, bolNegative)

                ' When the cell is DBNull and the helper leaves objV as DBNull.Value, both sides
                ' of Object.Equals are the single DBNull instance, so the test is True and a null
                ' cell is left alone by a read.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal43Column), objV) Then Me(Me.dt740_072.VarAumVal43Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' From here the same three or four accessors repeat for each number; only the column
        ''' differs. Adding accessors for another number needs a matching Column property on
        ''' _740_072DataTable, because each accessor reads its column object from there.
        ''' </summary>
        Public Property VarAumCod44() As String
            Get
                ' Because any getter here can end in an assignment, reading the same row from
                ' several threads at once is not a read-only use of the table; DataTable is safe
                ' for concurrent reads but not for concurrent writes, so such callers need a lock.
                Dim objV As Object = Me(Me.dt740_072.VarAumCod44Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod44Column.ColumnName)

                ' Strings are compared by content, so a helper that hands back a new String with
                ' the same characters does not cause a write-back. Only a change in the text does,
                ' such as "A" becoming "A " with a trailing space.
                If Not Object.Equals(Me(Me.dt740_072.VarAumCod44Column), objV) Then Me(Me.dt740_072.VarAumCod44Column) = objV
                Return _string
            End Get
            Set
                ' Set declares no parameter, so Value is the implicit one and has the property's
                ' type, String here. Changing the property type changes Value's type with it, and
                ' the Of String argument on SetField has to follow.
                Dim objV As Object = Me(Me.dt740_072.VarAumCod44Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod44Column.ColumnName)

                Me(Me.dt740_072.VarAumCod44Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Number 44's code and amount sit in two cells, so a caller that reads both performs two
        ''' separate reads, each with its own comparison and possible write-back, and may see them
        ''' at different moments.
        ''' </summary>
        Public Property VarAumVal44() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal44Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal44Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal44Column), objV) Then Me(Me.dt740_072.VarAumVal44Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal44Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal44Column.ColumnName)

                Me(Me.dt740_072.VarAumVal44Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' bolNegative is taken per call and stored nowhere, so two callers can read the same cell
        ''' with opposite flags and each gets its own result; the row does not remember which form
        ''' was used.
        ''' </summary>
        Public ReadOnly Property VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal44Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal44Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal44Column), objV) Then Me(Me.dt740_072.VarAumVal44Column) = objV
                Return lng
            End Get
        End Property
        
        Public Property VarAumCod45() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod45Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod45Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod45Column), objV) Then Me(Me.dt740_072.VarAumCod45Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod45Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod45Column.ColumnName)

                Me(Me.dt740_072.VarAumCod45Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' The flag for value 45 is a separate Short column. Its getter and setter touch only
        ''' FlagVarAumVal45Column, so setting VarAumVal45 leaves the flag unchanged, and the
        ''' reverse also holds.
        ''' </summary>
        Public Property FlagVarAumVal45() As Short
            Get
                ' The flag cell goes through the same read, helper call and conditional write-back
                ' as the amounts, so reading FlagVarAumVal45 on its own can rewrite that cell if
                ' GetFieldShort alters objV.
                Dim objV As Object = Me(Me.dt740_072.FlagVarAumVal45Column)

                ' GetFieldShort takes no sign argument, so the flag has no signed overload.
                Dim _short As Short = MyBase.GetFieldShort(objV, Me.dt740_072.FlagVarAumVal45Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.FlagVarAumVal45Column), objV) Then Me(Me.dt740_072.FlagVarAumVal45Column) = objV
                Return _short
            End Get
            Set
                ' The flag is written straight to its own cell, and no getter of VarAumVal45
                ' checks it, so a caller that relies on the flag must set it alongside the amount.
                Dim objV As Object = Me(Me.dt740_072.FlagVarAumVal45Column)

                ' Of Short matches the property type. Keep them in step if the flag column's
                ' type changes.
                MyBase.SetField(Of Short)(objV, Value, Me.dt740_072.FlagVarAumVal45Column.ColumnName)

                Me(Me.dt740_072.FlagVarAumVal45Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Same accessors as the other values. Its flag in FlagVarAumVal45 is read and written
        ''' on its own, and nothing here keeps the two consistent.
        ''' </summary>
        Public Property VarAumVal45() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal45Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal45Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal45Column), objV) Then Me(Me.dt740_072.VarAumVal45Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal45Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal45Column.ColumnName)

                Me(Me.dt740_072.VarAumVal45Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other signed overloads, this one reads only VarAumVal45Column and does not
        ''' consult FlagVarAumVal45, whatever that flag holds.
        ''' </summary>
        Public ReadOnly Property VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal45Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal45Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal45Column), objV) Then Me(Me.dt740_072.VarAumVal45Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' After a set, RejectChanges on the row restores the cell's original value and
        ''' AcceptChanges makes the new contents the original; these accessors call neither, so the
        ''' row stays changed until the caller decides.
        ''' </summary>
        Public Property VarAumCod46() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod46Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod46Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod46Column), objV) Then Me(Me.dt740_072.VarAumCod46Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod46Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod46Column.ColumnName)

                Me(Me.dt740_072.VarAumCod46Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' The getters read through the default indexer, which gives the Current version, or the
        ''' Proposed one during an edit. To see the value loaded before any change, read the cell
        ''' with DataRowVersion.Original, which these properties never do.
        ''' </summary>
        Public Property VarAumVal46() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal46Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal46Column.ColumnName, False)

                ' The comparison reads the cell afresh instead of reusing the first read, so objV
                ' is checked against what the row holds at that moment.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal46Column), objV) Then Me(Me.dt740_072.VarAumVal46Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal46Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal46Column.ColumnName)

                Me(Me.dt740_072.VarAumVal46Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal46Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal46Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal46Column), objV) Then Me(Me.dt740_072.VarAumVal46Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' Neither setter of a number reads the other's column, so setting VarAumVal47 first and
        ''' VarAumCod47 second ends with the same cells as the reverse order, apart from the order
        ''' of change events.
        ''' </summary>
        Public Property VarAumCod47() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod47Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod47Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod47Column), objV) Then Me(Me.dt740_072.VarAumCod47Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod47Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod47Column.ColumnName)

                Me(Me.dt740_072.VarAumCod47Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal47() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal47Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal47Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal47Column), objV) Then Me(Me.dt740_072.VarAumVal47Column) = objV
                Return lng
            End Get
            Set
                ' After BeginEdit, the final assignment only proposes the new value: the getters
                ' then read the proposed value, EndEdit commits it, and CancelEdit throws it away
                ' along with any other pending column changes.
                Dim objV As Object = Me(Me.dt740_072.VarAumVal47Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal47Column.ColumnName)

                Me(Me.dt740_072.VarAumVal47Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal47Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal47Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal47Column), objV) Then Me(Me.dt740_072.VarAumVal47Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' Numbers 53 to 63 follow the same pattern as 43 to 47. No accessor here links the
        ''' codes and values of different numbers to one another.
        ''' </summary>
        Public Property VarAumCod53() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod53Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod53Column.ColumnName)

                ' A write-back from a getter raises ColumnChanging and ColumnChanged just as a
                ' caller's set does, so an event handler cannot tell a read-triggered write from a
                ' deliberate one by the event alone.
                If Not Object.Equals(Me(Me.dt740_072.VarAumCod53Column), objV) Then Me(Me.dt740_072.VarAumCod53Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod53Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod53Column.ColumnName)

                Me(Me.dt740_072.VarAumCod53Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal53() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal53Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal53Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal53Column), objV) Then Me(Me.dt740_072.VarAumVal53Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal53Column)

                ' Value reaches SetField as a Long whatever numeric type the caller used; an
                ' Integer 1000 is widened to 1000L before the helper sees it.
                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal53Column.ColumnName)

                Me(Me.dt740_072.VarAumVal53Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal53(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal53Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal53Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal53Column), objV) Then Me(Me.dt740_072.VarAumVal53Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' Outside an edit, each set also raises RowChanging and RowChanged on the table after the
        ''' column events. Inside BeginEdit and EndEdit, RowChanged waits for EndEdit, so several
        ''' sets produce one row notification.
        ''' </summary>
        Public Property VarAumCod54() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod54Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod54Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod54Column), objV) Then Me(Me.dt740_072.VarAumCod54Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod54Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod54Column.ColumnName)

                Me(Me.dt740_072.VarAumCod54Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal54() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal54Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal54Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal54Column), objV) Then Me(Me.dt740_072.VarAumVal54Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal54Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal54Column.ColumnName)

                Me(Me.dt740_072.VarAumVal54Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal54(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal54Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal54Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal54Column), objV) Then Me(Me.dt740_072.VarAumVal54Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' Copying this block for another number means changing each VarAumCod56Column reference in
        ''' it: the getter names the column four times and the setter three, and one missed
        ''' reference reads or writes the wrong cell without any error.
        ''' </summary>
        Public Property VarAumCod56() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod56Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod56Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod56Column), objV) Then Me(Me.dt740_072.VarAumCod56Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod56Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod56Column.ColumnName)

                Me(Me.dt740_072.VarAumCod56Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' A value number names its column eleven times: four in each getter and three in the
        ''' setter.
        ''' </summary>
        Public Property VarAumVal56() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal56Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal56Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal56Column), objV) Then Me(Me.dt740_072.VarAumVal56Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal56Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal56Column.ColumnName)

                Me(Me.dt740_072.VarAumVal56Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal56(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal56Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal56Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal56Column), objV) Then Me(Me.dt740_072.VarAumVal56Column) = objV
                Return lng
            End Get
        End Property
        
        Public Property VarAumCod57() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod57Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod57Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod57Column), objV) Then Me(Me.dt740_072.VarAumCod57Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod57Column)

                ' Passing Nothing as Value hands Nothing to SetField; whether the cell then holds
                ' DBNull, holds empty text or raises an error is settled by the helper and by the
                ' column's AllowDBNull setting, not by this setter.
                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod57Column.ColumnName)

                Me(Me.dt740_072.VarAumCod57Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal57() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal57Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal57Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal57Column), objV) Then Me(Me.dt740_072.VarAumVal57Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal57Column)

                ' Nothing assigned to a Long becomes 0 in VB, so this setter cannot clear an
                ' amount to DBNull; that needs DBNull.Value assigned through the row indexer,
                ' which bypasses SetField.
                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal57Column.ColumnName)

                Me(Me.dt740_072.VarAumVal57Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal57(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal57Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal57Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal57Column), objV) Then Me(Me.dt740_072.VarAumVal57Column) = objV
                Return lng
            End Get
        End Property
        
        Public Property VarAumCod58() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod58Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod58Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod58Column), objV) Then Me(Me.dt740_072.VarAumCod58Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod58Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod58Column.ColumnName)

                Me(Me.dt740_072.VarAumCod58Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal58() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal58Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal58Column.ColumnName, False)

                ' A DataView filtered by row state or by this column reacts to a write-back as to
                ' any other edit, so reading this property can make a row enter or leave such a
                ' view.
                If Not Object.Equals(Me(Me.dt740_072.VarAumVal58Column), objV) Then Me(Me.dt740_072.VarAumVal58Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal58Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal58Column.ColumnName)

                Me(Me.dt740_072.VarAumVal58Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal58(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal58Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal58Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal58Column), objV) Then Me(Me.dt740_072.VarAumVal58Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' If the column is ReadOnly, then once the row is in the table the final assignment in the
        ''' setter throws ReadOnlyException after SetField has already run, and a getter write-back
        ''' that fires meets the same exception.
        ''' </summary>
        Public Property VarAumCod59() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod59Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod59Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod59Column), objV) Then Me(Me.dt740_072.VarAumCod59Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod59Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod59Column.ColumnName)

                Me(Me.dt740_072.VarAumCod59Column) = objV
            End Set
        End Property
        
        Public Property VarAumVal59() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal59Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal59Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal59Column), objV) Then Me(Me.dt740_072.VarAumVal59Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal59Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal59Column.ColumnName)

                ' The cell keeps the column's own type. If that type were Int32, storing an amount
                ' such as 3000000000 would throw ArgumentException here, because the number is
                ' outside Int32's range.
                Me(Me.dt740_072.VarAumVal59Column) = objV
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal59(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal59Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal59Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal59Column), objV) Then Me(Me.dt740_072.VarAumVal59Column) = objV
                Return lng
            End Get
        End Property
        
        Public Property VarAumCod62() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod62Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod62Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod62Column), objV) Then Me(Me.dt740_072.VarAumCod62Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod62Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod62Column.ColumnName)

                Me(Me.dt740_072.VarAumCod62Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' ImportRow and Merge copy cells as stored and do not go through these properties, so
        ''' values that arrive that way have not been through SetField.
        ''' </summary>
        Public Property VarAumVal62() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal62Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal62Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal62Column), objV) Then Me(Me.dt740_072.VarAumVal62Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal62Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal62Column.ColumnName)

                Me(Me.dt740_072.VarAumVal62Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' GetChanges on the table includes rows marked Modified by any of these setters or by a
        ''' getter write-back; rows that were only read without a write-back stay out of it.
        ''' </summary>
        Public ReadOnly Property VarAumVal62(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal62Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal62Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal62Column), objV) Then Me(Me.dt740_072.VarAumVal62Column) = objV
                Return lng
            End Get
        End Property
        
        ''' <summary>
        ''' On a row just made by NewRow, this getter reads the column's DefaultValue, which is
        ''' DBNull unless the column defines another default.
        ''' </summary>
        Public Property VarAumCod63() As String
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumCod63Column)

                Dim _string As String = MyBase.GetFieldString(objV, Me.dt740_072.VarAumCod63Column.ColumnName)

                If Not Object.Equals(Me(Me.dt740_072.VarAumCod63Column), objV) Then Me(Me.dt740_072.VarAumCod63Column) = objV
                Return _string
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumCod63Column)

                MyBase.SetField(Of String)(objV, Value, Me.dt740_072.VarAumCod63Column.ColumnName)

                Me(Me.dt740_072.VarAumCod63Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Sorting or filtering a DataView by VarAumVal63 uses the raw column values, not this
        ''' getter, so whatever GetFieldlong does to the number does not apply there.
        ''' </summary>
        Public Property VarAumVal63() As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal63Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal63Column.ColumnName, False)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal63Column), objV) Then Me(Me.dt740_072.VarAumVal63Column) = objV
                Return lng
            End Get
            Set
                Dim objV As Object = Me(Me.dt740_072.VarAumVal63Column)

                MyBase.SetField(Of Long)(objV, Value, Me.dt740_072.VarAumVal63Column.ColumnName)

                Me(Me.dt740_072.VarAumVal63Column) = objV
            End Set
        End Property
        
        ''' <summary>
        ''' Like every signed overload in this class, this one reads its column, compares once and
        ''' writes at most once per call, and has no setter.
        ''' </summary>
        Public ReadOnly Property VarAumVal63(ByVal bolNegative As Boolean) As Long
            Get
                Dim objV As Object = Me(Me.dt740_072.VarAumVal63Column)

                Dim lng As Long = MyBase.GetFieldlong(objV, Me.dt740_072.VarAumVal63Column.ColumnName, bolNegative)

                If Not Object.Equals(Me(Me.dt740_072.VarAumVal63Column), objV) Then Me(Me.dt740_072.VarAumVal63Column) = objV
                Return lng
            End Get
        End Property
        
    End Class
    
End Class

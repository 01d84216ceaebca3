Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every property in this row follows one pattern. The column object from dt740_088 is used
        ''' both to fetch the stored value through the row indexer and to supply the column name
        ''' passed along, so both references must point at the same column. Copying a block and
        ''' renaming only one of the two would read or write one field while reporting another.
        ''' </summary>
        Public Property SostSport5() As String
            Get
                ' The raw cell is fetched through the row indexer before GetFieldString sees it,
                ' so a null cell arrives as DBNull.Value rather than Nothing. Turning that into a
                ' string is left to GetFieldString. On a deleted or detached row the indexer
                ' throws before the helper runs.
                Return Me.GetFieldString(Me(Me.dt740_088.SostSport5Column), Me.dt740_088.SostSport5Column.ColumnName)
            End Get
            Set
                ' The current cell value is read first and handed to SetField along with the new
                ' value. So the setter also reads the row, and on a deleted or detached row it
                ' throws from the indexer before any write happens, just as the getter does.
                Me.SetField(Me(Me.dt740_088.SostSport5Column), value, Me.dt740_088.SostSport5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes one _740_088 row as String properties: a few standalone fields, followed by
        ''' checklist answers grouped by item. Every getter reads the cell through the row indexer,
        ''' using the column object from dt740_088, and passes that cell and the column name to
        ''' GetFieldString. Every setter reads the current cell the same way, then hands SetField
        ''' the old value, the new value and the column name, so SetField decides what a write does,
        ''' not these properties. Each property touches only its own column and keeps no state, so
        ''' properties can be read or written in any order.
        ''' </summary>
        Public Property AttComune5() As String
            Get
                ' The getter itself writes nothing back to the row, so calling it repeatedly, for
                ' example from a binding, changes nothing through this line.
                Return Me.GetFieldString(Me(Me.dt740_088.AttComune5Column), Me.dt740_088.AttComune5Column.ColumnName)
            End Get
            Set
                ' Assigning Nothing here passes Nothing straight to SetField; the setter does no
                ' conversion to DBNull or to an empty string on the way.
                Me.SetField(Me(Me.dt740_088.AttComune5Column), value, Me.dt740_088.AttComune5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' AreeProtette has no number suffix, unlike its neighbours, but takes the same read and
        ''' write path through its own AreeProtetteColumn.
        ''' </summary>
        Public Property AreeProtette() As String
            Get
                ' The cell is looked up by the column object, not by the ColumnName string, so
                ' renaming the column in the table changes only the name reported to
                ' GetFieldString, not which cell is read.
                Return Me.GetFieldString(Me(Me.dt740_088.AreeProtetteColumn), Me.dt740_088.AreeProtetteColumn.ColumnName)
            End Get
            Set
                ' The old value is read on every assignment, even when the new value equals it, so
                ' deciding whether anything actually changed is left to SetField, which receives
                ' both values.
                Me.SetField(Me(Me.dt740_088.AreeProtetteColumn), value, Me.dt740_088.AreeProtetteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other field in this row, this one is exposed as a String. Any flag or numeric
        ''' meaning it carries is read and written as text, and parsing it is up to the caller.
        ''' </summary>
        Public Property M740Impegno5_8() As String
            Get
                ' M740Impegno5_8 has a column of its own and no link to the other numbered fields,
                ' so writing it never updates SostSport5, AttComune5 or any other column.
                Return Me.GetFieldString(Me(Me.dt740_088.M740Impegno5_8Column), Me.dt740_088.M740Impegno5_8Column.ColumnName)
            End Get
            Set
                ' Calling code compiled with Option Strict Off may assign a number here, and
                ' Visual Basic converts it to text first, so assigning 8 means SetField receives
                ' the string "8".
                Me.SetField(Me(Me.dt740_088.M740Impegno5_8Column), value, Me.dt740_088.M740Impegno5_8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Checklist answers come in triples of Yes, No and UnNec, with one column for each answer
        ''' per item. These setters never touch the other two columns of a triple. Any rule that
        ''' only one answer is set per item is not kept here and must be kept by whoever writes
        ''' them.
        ''' </summary>
        Public Property ChkLst_LettYes() As String
            Get
                ' The checklist items here are Lett, Doc, Conv, Anag, Rapp, ImpFam, AzCon, Part,
                ' TraDaF24 and GetImmo, each declared in the order Yes, No, UnNec, so a missing or
                ' misnamed member stands out against that fixed pattern.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LettYesColumn), Me.dt740_088.ChkLst_LettYesColumn.ColumnName)
            End Get
            Set
                ' If ChkLst_LettNo was set earlier and ChkLst_LettYes is set now, both columns
                ' hold values afterwards, and any code reading the item has to decide which answer
                ' wins.
                Me.SetField(Me(Me.dt740_088.ChkLst_LettYesColumn), value, Me.dt740_088.ChkLst_LettYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LettNoColumn), Me.dt740_088.ChkLst_LettNoColumn.ColumnName)
            End Get
            Set
                ' To clear an item's answer completely, a caller has to write all three columns,
                ' here LettYes, LettNo and LettUnNec. Setting one of them to Nothing affects at
                ' most that one column.
                Me.SetField(Me(Me.dt740_088.ChkLst_LettNoColumn), value, Me.dt740_088.ChkLst_LettNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettUnNec() As String
            Get
                ' UnNec is a stored column of its own, not something derived from Yes and No being
                ' empty, so an item with none of its three columns set and an item marked UnNec
                ' are different states in the row.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LettUnNecColumn), Me.dt740_088.ChkLst_LettUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_LettUnNecColumn), value, Me.dt740_088.ChkLst_LettUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocYes() As String
            Get
                ' Each getter reads a single column, so building the full answer for the Doc item
                ' takes three separate reads, DocYes, DocNo and DocUnNec, each going through the
                ' indexer and GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocYesColumn), Me.dt740_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocYesColumn), value, Me.dt740_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocNoColumn), Me.dt740_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set
                ' Every setter in this class refers only to its own column, so writing
                ' ChkLst_DocNo reads and changes nothing in DocYes or DocUnNec.
                Me.SetField(Me(Me.dt740_088.ChkLst_DocNoColumn), value, Me.dt740_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocUnNecColumn), Me.dt740_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocUnNecColumn), value, Me.dt740_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ConvYes() As String
            Get
                ' Each member of a triple points at its own column property on dt740_088, such as
                ' ChkLst_ConvYesColumn here. If two properties shared one column, they would read
                ' and write the same cell.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConvYesColumn), Me.dt740_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConvYesColumn), value, Me.dt740_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ConvNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConvNoColumn), Me.dt740_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConvNoColumn), value, Me.dt740_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConvUnNecColumn), Me.dt740_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConvUnNecColumn), value, Me.dt740_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnagYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnagYesColumn), Me.dt740_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set
                ' The setter does no validation before calling SetField, so any string, including
                ' an empty one, is handed on as written.
                Me.SetField(Me(Me.dt740_088.ChkLst_AnagYesColumn), value, Me.dt740_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnagNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnagNoColumn), Me.dt740_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_AnagNoColumn), value, Me.dt740_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AnagUnNecColumn), Me.dt740_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_AnagUnNecColumn), value, Me.dt740_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RappYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RappYesColumn), Me.dt740_088.ChkLst_RappYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RappYesColumn), value, Me.dt740_088.ChkLst_RappYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RappNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RappNoColumn), Me.dt740_088.ChkLst_RappNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RappNoColumn), value, Me.dt740_088.ChkLst_RappNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RappUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RappUnNecColumn), Me.dt740_088.ChkLst_RappUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RappUnNecColumn), value, Me.dt740_088.ChkLst_RappUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpFamYes() As String
            Get
                ' ImpFam has the same three-column shape as every other item, so code that
                ' summarises the checklist can handle each item the same way by reading its Yes,
                ' No and UnNec properties in turn.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpFamYesColumn), Me.dt740_088.ChkLst_ImpFamYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpFamYesColumn), value, Me.dt740_088.ChkLst_ImpFamYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpFamNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpFamNoColumn), Me.dt740_088.ChkLst_ImpFamNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpFamNoColumn), value, Me.dt740_088.ChkLst_ImpFamNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpFamUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpFamUnNecColumn), Me.dt740_088.ChkLst_ImpFamUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpFamUnNecColumn), value, Me.dt740_088.ChkLst_ImpFamUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AzConYes() As String
            Get
                ' Every value comes back as a String, so a caller testing ChkLst_AzConYes against
                ' a particular text must match its exact spelling, unless the caller normalises
                ' both sides itself.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AzConYesColumn), Me.dt740_088.ChkLst_AzConYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_AzConYesColumn), value, Me.dt740_088.ChkLst_AzConYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AzConNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AzConNoColumn), Me.dt740_088.ChkLst_AzConNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_AzConNoColumn), value, Me.dt740_088.ChkLst_AzConNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AzConUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_AzConUnNecColumn), Me.dt740_088.ChkLst_AzConUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_AzConUnNecColumn), value, Me.dt740_088.ChkLst_AzConUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PartYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PartYesColumn), Me.dt740_088.ChkLst_PartYesColumn.ColumnName)
            End Get
            Set
                ' As with every setter here, the indexer read runs first. If it throws, SetField
                ' is never called and this assignment leaves the row as it was.
                Me.SetField(Me(Me.dt740_088.ChkLst_PartYesColumn), value, Me.dt740_088.ChkLst_PartYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PartNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PartNoColumn), Me.dt740_088.ChkLst_PartNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PartNoColumn), value, Me.dt740_088.ChkLst_PartNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_PartUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PartUnNecColumn), Me.dt740_088.ChkLst_PartUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PartUnNecColumn), value, Me.dt740_088.ChkLst_PartUnNecColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A new checklist item needs all three of its columns defined on _740_088DataTable,
        ''' because every accessor takes its column object from that table. A missing column shows
        ''' up as a compile error here rather than a failure at run time.
        ''' </summary>
        Public Property ChkLst_TraDaF24Yes() As String
            Get
                ' The name passed along is read from ColumnName on each call, so it gives the
                ' column's current name rather than a fixed string captured earlier.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraDaF24YesColumn), Me.dt740_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraDaF24YesColumn), value, Me.dt740_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraDaF24No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraDaF24NoColumn), Me.dt740_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraDaF24NoColumn), value, Me.dt740_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_TraDaF24UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_TraDaF24UnNecColumn), Me.dt740_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_TraDaF24UnNecColumn), value, Me.dt740_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoYes() As String
            Get
                ' GetImmo is the last item declared here. An item added after it needs the same
                ' three blocks, each using its own column both in the indexer and in the name
                ' argument.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_GetImmoYesColumn), Me.dt740_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_GetImmoYesColumn), value, Me.dt740_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_GetImmoNoColumn), Me.dt740_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_GetImmoNoColumn), value, Me.dt740_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_GetImmoUnNecColumn), Me.dt740_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set
                ' Like every setter here, this one returns nothing to its caller. Any value
                ' SetField might return is discarded, so a failure reaches the caller only as an
                ' exception.
                Me.SetField(Me(Me.dt740_088.ChkLst_GetImmoUnNecColumn), value, Me.dt740_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' All accessors follow one pattern: the same column object supplies both the cell and the
        ''' column name. When adding or copying a property, change both references together. A
        ''' mismatch would read or write one column while passing another column's name to the
        ''' helpers.
        ''' </summary>
        Public Property sostAttBeni() As String
            Get
                ' GetFieldString receives the raw DataRow content, which is DBNull.Value for a
                ' column that was never set. The indexer itself does not throw on DBNull, so any
                ' conversion of empty cells happens in the shared helper and not here.
                Return GetFieldString(Me(dt740_088.sostAttBeniColumn), dt740_088.sostAttBeniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the cell's current value along with the new value and the
                ' column name. Arguments are evaluated before the call, so the current value is
                ' read before any write takes place.
                SetField(Me(dt740_088.sostAttBeniColumn), value, dt740_088.sostAttBeniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like sostAttBeni, IndicazioneCF maps to one column of dt740_088 and has no checklist
        ''' siblings, so nothing else in this row changes when it is written.
        ''' </summary>
        Public Property IndicazioneCF() As String
            Get
                ' The DataRow indexer takes the DataColumn object rather than the name string, so
                ' the read locates the cell through the column instance; if that column belongs to
                ' another table the indexer throws ArgumentException before GetFieldString is
                ' called.
                Return GetFieldString(Me(dt740_088.IndicazioneCFColumn), dt740_088.IndicazioneCFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter applies no check to value, so any string, including Nothing, goes to
                ' SetField unchanged, and whatever is stored for it is decided there.
                SetField(Me(dt740_088.IndicazioneCFColumn), value, dt740_088.IndicazioneCFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SostSport5 and AttComune5 are two independent columns; the shared digit in their names
        ''' creates no link, and neither accessor reads or writes the other.
        ''' </summary>
        Public Property SostSport5() As String
            Get
                ' On a row whose RowState is Deleted, the indexer throws
                ' DeletedRowInaccessibleException while evaluating the first argument, so neither
                ' helper runs for that row.
                Return GetFieldString(Me(dt740_088.SostSport5Column), dt740_088.SostSport5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.SostSport5Column), value, dt740_088.SostSport5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter and setter must name the same column member; if one of them were edited
        ''' alone, the property would read one column and write another.
        ''' </summary>
        Public Property AttComune5() As String
            Get
                Return GetFieldString(Me(dt740_088.AttComune5Column), dt740_088.AttComune5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.AttComune5Column), value, dt740_088.AttComune5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AreeProtette follows the same read and write path as the accessors above; the string
        ''' returned is whatever GetFieldString produces for the stored cell, so callers should not
        ''' assume it is non-empty.
        ''' </summary>
        Public Property AreeProtette() As String
            Get
                ' Only the column member is shared between the two calls; the column name passed
                ' alongside is read again from that same member, so renaming the column in the
                ' table definition needs no change here.
                Return GetFieldString(Me(dt740_088.AreeProtetteColumn), dt740_088.AreeProtetteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.AreeProtetteColumn), value, dt740_088.AreeProtetteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property name and the column member differ only by the Column suffix; a rename of
        ''' either one needs the other renamed too, and both bodies updated together.
        ''' </summary>
        Public Property M740Impegno5_8() As String
            Get
                Return GetFieldString(Me(dt740_088.M740Impegno5_8Column), dt740_088.M740Impegno5_8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Each setter performs a single SetField call on its own column, so a change here
                ' leaves every other column of the row as it was.
                SetField(Me(dt740_088.M740Impegno5_8Column), value, dt740_088.M740Impegno5_8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each checklist item is stored as three separate string columns: Yes, No and UnNec.
        ''' Nothing in this row ties them together, and writing one never clears the other two. A
        ''' caller that changes an answer has to reset the sibling columns itself, or the row can
        ''' hold more than one answer for the same item.
        ''' </summary>
        Public Property ChkLst_LettYes() As String
            Get
                ' A Yes column read alone does not give an item's answer; the matching No and
                ' UnNec columns have to be read too, because more than one of them can hold a
                ' value.
                Return GetFieldString(Me(dt740_088.ChkLst_LettYesColumn), dt740_088.ChkLst_LettYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' To record a Yes for Lett, a caller writes ChkLst_LettYes and then resets
                ' ChkLst_LettNo and ChkLst_LettUnNec with separate setter calls; between those
                ' calls the row briefly holds both the old answer and the new one.
                SetField(Me(dt740_088.ChkLst_LettYesColumn), value, dt740_088.ChkLst_LettYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_LettNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_LettNoColumn), dt740_088.ChkLst_LettNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_LettNoColumn), value, dt740_088.ChkLst_LettNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_LettUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_LettUnNecColumn), dt740_088.ChkLst_LettUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_LettUnNecColumn), value, dt740_088.ChkLst_LettUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Doc item follows the same three-column layout as Lett; the suffixes Yes, No and
        ''' UnNec are the only difference between its three properties.
        ''' </summary>
        Public Property ChkLst_DocYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_DocYesColumn), dt740_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' For example, setting ChkLst_DocNo on a row where ChkLst_DocYes already holds a
                ' value leaves both columns filled, because the setter writes only the No column.
                SetField(Me(dt740_088.ChkLst_DocYesColumn), value, dt740_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_DocNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_DocNoColumn), dt740_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_DocNoColumn), value, dt740_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_DocUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_DocUnNecColumn), dt740_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_DocUnNecColumn), value, dt740_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Conv, like every other item with three answers, maps its Yes, No and UnNec properties to
        ''' three separate dt740_088 columns that are named the same way.
        ''' </summary>
        Public Property ChkLst_ConvYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ConvYesColumn), dt740_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ConvYesColumn), value, dt740_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Any code that copies a Conv answer between rows has to copy all three columns, or the
        ''' target row keeps whatever its unset columns held before.
        ''' </summary>
        Public Property ChkLst_ConvNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ConvNoColumn), dt740_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ConvNoColumn), value, dt740_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ConvUnNecColumn), dt740_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ConvUnNecColumn), value, dt740_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Anag begins the next triplet; the nine items with three answers are Lett, Doc, Conv,
        ''' Anag, Rapp, ImpFam, AzCon, Part and TraDaF24.
        ''' </summary>
        Public Property ChkLst_AnagYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AnagYesColumn), dt740_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AnagYesColumn), value, dt740_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A blank line sits between ChkLst_AnagYes and ChkLst_AnagNo, but they still belong to the
        ''' same item, along with ChkLst_AnagUnNec below.
        ''' </summary>
        Public Property ChkLst_AnagNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AnagNoColumn), dt740_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AnagNoColumn), value, dt740_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AnagUnNecColumn), dt740_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AnagUnNecColumn), value, dt740_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Rapp triplet begins here with no blank line before it, so in this stretch the
        ''' property names, not the spacing, show where one item ends and the next begins.
        ''' </summary>
        Public Property ChkLst_RappYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_RappYesColumn), dt740_088.ChkLst_RappYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_RappYesColumn), value, dt740_088.ChkLst_RappYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RappNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_RappNoColumn), dt740_088.ChkLst_RappNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_RappNoColumn), value, dt740_088.ChkLst_RappNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_RappUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_RappUnNecColumn), dt740_088.ChkLst_RappUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_RappUnNecColumn), value, dt740_088.ChkLst_RappUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpFam has the same three columns as the other items; no setter here clears a sibling
        ''' column, so keeping a single answer is left to the caller.
        ''' </summary>
        Public Property ChkLst_ImpFamYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ImpFamYesColumn), dt740_088.ChkLst_ImpFamYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ImpFamYesColumn), value, dt740_088.ChkLst_ImpFamYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_ImpFamNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ImpFamNoColumn), dt740_088.ChkLst_ImpFamNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ImpFamNoColumn), value, dt740_088.ChkLst_ImpFamNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_ImpFamUnNec completes the ImpFam triplet; a loop over the items should take the
        ''' item name plus each of the three suffixes, not rely on the order of the properties in
        ''' this file.
        ''' </summary>
        Public Property ChkLst_ImpFamUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_ImpFamUnNecColumn), dt740_088.ChkLst_ImpFamUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_ImpFamUnNecColumn), value, dt740_088.ChkLst_ImpFamUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For the AzCon item, as for the rest, an unanswered state and a row that holds
        ''' conflicting answers both have to be detected by reading all three columns.
        ''' </summary>
        Public Property ChkLst_AzConYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AzConYesColumn), dt740_088.ChkLst_AzConYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AzConYesColumn), value, dt740_088.ChkLst_AzConYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_AzConNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AzConNoColumn), dt740_088.ChkLst_AzConNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AzConNoColumn), value, dt740_088.ChkLst_AzConNoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter hands SetField the current cell and the new value; the getter above it is not
        ''' called, so it does not reach GetFieldString on the way.
        ''' </summary>
        Public Property ChkLst_AzConUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_AzConUnNecColumn), dt740_088.ChkLst_AzConUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_AzConUnNecColumn), value, dt740_088.ChkLst_AzConUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part is another three-column item; its accessors have the same shape as the others, so a
        ''' copy-and-paste error in any one column reference would go unnoticed at compile time as
        ''' long as that member exists on dt740_088.
        ''' </summary>
        Public Property ChkLst_PartYes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_PartYesColumn), dt740_088.ChkLst_PartYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_PartYesColumn), value, dt740_088.ChkLst_PartYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_PartNo() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_PartNoColumn), dt740_088.ChkLst_PartNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_PartNoColumn), value, dt740_088.ChkLst_PartNoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_PartUnNec() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_PartUnNecColumn), dt740_088.ChkLst_PartUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_PartUnNecColumn), value, dt740_088.ChkLst_PartUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TraDaF24 is the last item with three answers; after it, only the GetImmo pair remains.
        ''' </summary>
        Public Property ChkLst_TraDaF24Yes() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_TraDaF24YesColumn), dt740_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_TraDaF24YesColumn), value, dt740_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraDaF24No() As String
            Get
                Return GetFieldString(Me(dt740_088.ChkLst_TraDaF24NoColumn), dt740_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_TraDaF24NoColumn), value, dt740_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_TraDaF24UnNec() As String
            Get
                ' Reading ChkLst_TraDaF24UnNec goes through the same GetFieldString path, so an
                ' unset UnNec cell returns whatever that helper produces and is not reported as a
                ' separate state.
                Return GetFieldString(Me(dt740_088.ChkLst_TraDaF24UnNecColumn), dt740_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_TraDaF24UnNecColumn), value, dt740_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other checklist items, GetImmo has only Yes and No properties in this class.
        ''' Code that walks every item expecting three answers has to handle it separately.
        ''' </summary>
        Public Property ChkLst_GetImmoYes() As String
            Get
                ' GetImmo is read through two columns only, so no UnNec accessor exists for it;
                ' code that builds the triple's third property name would not find one here.
                Return GetFieldString(Me(dt740_088.ChkLst_GetImmoYesColumn), dt740_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_088.ChkLst_GetImmoYesColumn), value, dt740_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_GetImmoNo() As String
            Get
                ' A GetImmo answer comes from ChkLst_GetImmoYes and ChkLst_GetImmoNo alone; when
                ' neither holds a value, the row records no answer for this item.
                Return GetFieldString(Me(dt740_088.ChkLst_GetImmoNoColumn), dt740_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with the three-answer items, writing the No column leaves ChkLst_GetImmoYes
                ' unchanged, so a caller switching the answer has to reset the Yes column as well.
                SetField(Me(dt740_088.ChkLst_GetImmoNoColumn), value, dt740_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Set
        End Property
    End Class

End Class

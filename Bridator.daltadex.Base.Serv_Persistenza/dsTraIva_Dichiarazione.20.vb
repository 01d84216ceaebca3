Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' The supplier checks come in two groups, FornTemp and Forn. Each group has three separate
        ''' answer columns: Yes, No and UnNec. Each answer is its own string column, so setting one
        ''' never clears the other two. Keeping a single answer marked per group is left to the
        ''' caller.
        ''' </summary>
        Public Property ChkLst_FornTempYes() As String
            Get
                ' The column object picks the cell, and its ColumnName goes to the helper as a
                ' separate argument. Both arguments must name the same column, and so must the
                ' matching setter, or reads and writes will land on different fields.
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornTempYesColumn), dtIVA_088.ChkLst_FornTempYesColumn.ColumnName)
            End Get
            Set(value As String)
                ' The setter also passes both the column and its name. When a property block is
                ' copied to add a field, all four column references in it have to be changed
                ' together.
                SetField(Me(dtIVA_088.ChkLst_FornTempYesColumn), value, dtIVA_088.ChkLst_FornTempYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every setter in this row, ChkLst_FornTempNo forwards any string, including Nothing,
        ''' to SetField. None of the IVA_088 properties refuse a value or show a message the way
        ''' Sesso and TipoDich do in the IVA_001 row.
        ''' </summary>
        Public Property ChkLst_FornTempNo() As String
            Get
                ' The inherited GetFieldString turns the stored cell into a String. This getter
                ' adds no mapping from the stored text to a yes-or-no meaning.
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornTempNoColumn), dtIVA_088.ChkLst_FornTempNoColumn.ColumnName)
            End Get
            Set(value As String)
                ' Tracing the shared-group case: ChkLst_FornTempYes is set to X and then
                ' ChkLst_FornTempNo is set to X. Both getters now return X, because this call
                ' writes only the No column.
                SetField(Me(dtIVA_088.ChkLst_FornTempNoColumn), value, dtIVA_088.ChkLst_FornTempNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' UnNec holds the not-needed answer. Only the two supplier groups have this column; the
        ''' numbered custom items below have no UnNec column.
        ''' </summary>
        Public Property ChkLst_FornTempUnNec() As String
            Get
                ' Reading UnNec says nothing about Yes or No. A caller that needs the group's
                ' single answer must read all three columns.
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornTempUnNecColumn), dtIVA_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                ' Setting UnNec does not clear Yes or No, just as those setters do not clear
                ' UnNec.
                SetField(Me(dtIVA_088.ChkLst_FornTempUnNecColumn), value, dtIVA_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Forn group repeats the FornTemp layout with Temp dropped from each column name. The
        ''' two groups share no column, so an answer stored in one group never shows up in the
        ''' other.
        ''' </summary>
        Public Property ChkLst_FornYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornYesColumn), dtIVA_088.ChkLst_FornYesColumn.ColumnName)
            End Get
            Set(value As String)
                ' As in FornTemp, this writes only the Yes column of the Forn group and leaves
                ' FornNo and FornUnNec as they were.
                SetField(Me(dtIVA_088.ChkLst_FornYesColumn), value, dtIVA_088.ChkLst_FornYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_FornNo pairs with ChkLst_FornYes and ChkLst_FornUnNec. All three must be read
        ''' together to know the group's state.
        ''' </summary>
        Public Property ChkLst_FornNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornNoColumn), dtIVA_088.ChkLst_FornNoColumn.ColumnName)
            End Get
            Set(value As String)
                ' Writing FornNo does not touch the FornTemp columns, even when both groups are
                ' meant to hold the same answer.
                SetField(Me(dtIVA_088.ChkLst_FornNoColumn), value, dtIVA_088.ChkLst_FornNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_FornUnNec closes the Forn group. Every supplier answer in this row is one of the
        ''' six FornTemp and Forn properties.
        ''' </summary>
        Public Property ChkLst_FornUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_FornUnNecColumn), dtIVA_088.ChkLst_FornUnNecColumn.ColumnName)
            End Get
            Set(value As String)
                ' Passing Nothing or an empty string here is forwarded like any other value.
                ' Whether that clears the cell depends on SetField in DataRowBase.
                SetField(Me(dtIVA_088.ChkLst_FornUnNecColumn), value, dtIVA_088.ChkLst_FornUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Custom items are numbered 01 to 07 in the column names. Cod holds the item code, Dex
        ''' holds its description, and the answer columns follow. Each property dereferences a
        ''' matching ...Column member of _IVA_088DataTable. Adding an item therefore needs those
        ''' columns on the table as well as the properties here.
        ''' </summary>
        Public Property ChkLst_Altro01Cod() As String
            Get
                ' Cod is free text. The setter does not check it against a code list or against
                ' the codes already stored in the other custom items, so two items can hold the
                ' same code.
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro01CodColumn), dtIVA_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro01CodColumn), value, dtIVA_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dex is not derived from Cod. Setting a code leaves the description as it was, and the
        ''' caller must write both.
        ''' </summary>
        Public Property ChkLst_Altro01Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro01DexColumn), dtIVA_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set(value As String)
                ' The description is forwarded whole, with no trimming or length limit applied in
                ' this class.
                SetField(Me(dtIVA_088.ChkLst_Altro01DexColumn), value, dtIVA_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the supplier checks, Yes and No for a custom item are independent columns.
        ''' Writing one leaves the other unchanged, so both can end up set unless the caller
        ''' prevents it.
        ''' </summary>
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro01YesColumn), dtIVA_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set(value As String)
                ' Writing item 01 Yes touches no column of items 02 to 07.
                SetField(Me(dtIVA_088.ChkLst_Altro01YesColumn), value, dtIVA_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro01No() As String
            Get
                ' The No getter, like the Yes getter, returns the stored text. This class converts
                ' neither answer to a Boolean.
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro01NoColumn), dtIVA_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro01NoColumn), value, dtIVA_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 02 repeats the item 01 layout with only the number changed in each column name. A
        ''' column name that is left unchanged after copying would make two properties share one
        ''' field.
        ''' </summary>
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro02CodColumn), dtIVA_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set(value As String)
                ' Item 02's setter writes only ChkLst_Altro02CodColumn, so a new code here does
                ' not carry over to item 01 or item 03.
                SetField(Me(dtIVA_088.ChkLst_Altro02CodColumn), value, dtIVA_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro02DexColumn), dtIVA_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro02DexColumn), value, dtIVA_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro02YesColumn), dtIVA_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro02YesColumn), value, dtIVA_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro02No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro02NoColumn), dtIVA_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro02NoColumn), value, dtIVA_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Items 03 to 06 follow the same Cod, Dex, Yes and No order. For each one, the number in
        ''' the property name, the column member and the ColumnName argument must all agree.
        ''' </summary>
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro03CodColumn), dtIVA_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro03CodColumn), value, dtIVA_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 03 Dex is independent of item 03 Cod, as with item 01.
        ''' </summary>
        Public Property ChkLst_Altro03Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro03DexColumn), dtIVA_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro03DexColumn), value, dtIVA_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro03YesColumn), dtIVA_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro03YesColumn), value, dtIVA_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro03No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro03NoColumn), dtIVA_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro03NoColumn), value, dtIVA_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing in the row orders or compacts the items, so an empty item 04 can sit between
        ''' filled items 03 and 05.
        ''' </summary>
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro04CodColumn), dtIVA_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro04CodColumn), value, dtIVA_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro04DexColumn), dtIVA_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro04DexColumn), value, dtIVA_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro04YesColumn), dtIVA_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro04YesColumn), value, dtIVA_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro04No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro04NoColumn), dtIVA_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro04NoColumn), value, dtIVA_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 05 Cod, like the others, accepts any text, including Nothing, which is handed to
        ''' SetField unchanged.
        ''' </summary>
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro05CodColumn), dtIVA_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro05CodColumn), value, dtIVA_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro05DexColumn), dtIVA_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro05DexColumn), value, dtIVA_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting item 05 Yes does not read or change item 05 No.
        ''' </summary>
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro05YesColumn), dtIVA_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro05YesColumn), value, dtIVA_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro05No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro05NoColumn), dtIVA_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro05NoColumn), value, dtIVA_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 06 follows the same pattern, and its getter and setter must reference
        ''' ChkLst_Altro06CodColumn in all four places.
        ''' </summary>
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro06CodColumn), dtIVA_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro06CodColumn), value, dtIVA_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro06DexColumn), dtIVA_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro06DexColumn), value, dtIVA_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 06 Yes is independent of item 06 No, and both can hold a value at once.
        ''' </summary>
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro06YesColumn), dtIVA_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro06YesColumn), value, dtIVA_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_Altro06No() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro06NoColumn), dtIVA_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro06NoColumn), value, dtIVA_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 07 is the highest number used in the column names. A property for a further item
        ''' would also need its own ...Column member on _IVA_088DataTable.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro07CodColumn), dtIVA_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro07CodColumn), value, dtIVA_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Item 07 Dex, like every Dex, is written without reference to its Cod.
        ''' </summary>
        Public Property ChkLst_Altro07Dex() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro07DexColumn), dtIVA_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro07DexColumn), value, dtIVA_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_Altro07Yes is the last property in this row. Its setter, like the rest, writes
        ''' one column and returns without checking the other answers.
        ''' </summary>
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_Altro07YesColumn), dtIVA_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dtIVA_088.ChkLst_Altro07YesColumn), value, dtIVA_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property

    End Class
End Class

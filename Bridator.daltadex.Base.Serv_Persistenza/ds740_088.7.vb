' Exposes checklist fields of a _740_088Row as String properties, most of them in Yes/No pairs
' that each have their own column. Every getter reads the raw cell through the row's indexer,
' using the column object held by dt740_088. It hands that value, with the column's name, to
' GetFieldString from DataRowBase, which produces the returned string. Every setter reads the
' current cell the same way and passes it, the new value and the column name to SetField, so all
' conversion and writing happens in the base row type. Each property needs a matching Column
' member on dt740_088.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_088
    Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' ChkLst_RegBeniYes and ChkLst_RegBeniNo map to two separate columns. Nothing in these
        ''' accessors keeps them exclusive, so assigning one leaves the other's cell untouched, and
        ''' a caller changing an answer has to write both.
        ''' </summary>
        Public Property ChkLst_RegBeniYes As String
            Get
                ' The indexer returns the stored Object, and a null cell arrives as DBNull.Value
                ' rather than Nothing. Turning that into the returned String is left to
                ' GetFieldString. The name is taken from the column object instead of a literal,
                ' so it always matches the cell just read.
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RegBeniYesColumn), Me.dt740_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The indexer runs before SetField, so SetField gets the value as it was before
                ' the assignment. For example, assigning "B" while the cell holds "A" calls
                ' SetField with "A", "B" and the ChkLst_RegBeniYes column's name.
                Me.SetField(Me(Me.dt740_088.ChkLst_RegBeniYesColumn), value, Me.dt740_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegBeniNo As String
            Get
                ' On a row whose state is Deleted, this indexer access throws before
                ' GetFieldString is reached, because a deleted row has no current version to read.
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RegBeniNoColumn), Me.dt740_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same holds for setters: because the old value is read first, assigning to a
                ' deleted row throws here and SetField is never called.
                Me.SetField(Me(Me.dt740_088.ChkLst_RegBeniNoColumn), value, Me.dt740_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' To add a checklist field, copy a property block and change all four column references. A
        ''' block whose getter and setter name different columns compiles without error but reads
        ''' one cell and writes another.
        ''' </summary>
        Public Property ChkLst_LibroInveYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_LibroInveYesColumn), Me.dt740_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroInveYesColumn), value, Me.dt740_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' After ChkLst_LibroInveNo is assigned, ChkLst_LibroInveYes still returns whatever its own
        ''' cell held; the two getters never consult each other.
        ''' </summary>
        Public Property ChkLst_LibroInveNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_LibroInveNoColumn), Me.dt740_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroInveNoColumn), value, Me.dt740_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Yes/No naming is only a convention here. Both properties are plain strings and these
        ''' accessors check no values, so any text the caller assigns is handed to SetField
        ''' unchanged.
        ''' </summary>
        Public Property ChkLst_ScritContYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ScritContYesColumn), Me.dt740_088.ChkLst_ScritContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ScritContYesColumn), value, Me.dt740_088.ChkLst_ScritContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ScritContNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ScritContNoColumn), Me.dt740_088.ChkLst_ScritContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ScritContNoColumn), value, Me.dt740_088.ChkLst_ScritContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each getter passes two arguments that derive from the same column member. Replacing the
        ''' column in one place but not the other would give GetFieldString a value and a name that
        ''' disagree.
        ''' </summary>
        Public Property ChkLst_RegScrittYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RegScrittYesColumn), Me.dt740_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RegScrittYesColumn), value, Me.dt740_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegScrittNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RegScrittNoColumn), Me.dt740_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RegScrittNoColumn), value, Me.dt740_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_RettFiscF and ChkLst_RettFiscG properties differ by one letter but use distinct
        ''' columns. When editing, check that each accessor keeps its own letter in all four
        ''' references.
        ''' </summary>
        Public Property ChkLst_RettFiscFYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscFYesColumn), Me.dt740_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscFYesColumn), value, Me.dt740_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscFNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscFNoColumn), Me.dt740_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscFNoColumn), value, Me.dt740_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscGYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscGYesColumn), Me.dt740_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscGYesColumn), value, Me.dt740_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscGNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscGNoColumn), Me.dt740_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscGNoColumn), value, Me.dt740_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ChkLst_DocDedu, ChkLst_DocDetr and ChkLst_DocCred pairs likewise use separate
        ''' columns despite their similar names.
        ''' </summary>
        Public Property ChkLst_DocDeduYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocDeduYesColumn), Me.dt740_088.ChkLst_DocDeduYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDeduYesColumn), value, Me.dt740_088.ChkLst_DocDeduYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDeduNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocDeduNoColumn), Me.dt740_088.ChkLst_DocDeduNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDeduNoColumn), value, Me.dt740_088.ChkLst_DocDeduNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDetrYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocDetrYesColumn), Me.dt740_088.ChkLst_DocDetrYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDetrYesColumn), value, Me.dt740_088.ChkLst_DocDetrYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDetrNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocDetrNoColumn), Me.dt740_088.ChkLst_DocDetrNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDetrNoColumn), value, Me.dt740_088.ChkLst_DocDetrNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocCredYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocCredYesColumn), Me.dt740_088.ChkLst_DocCredYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocCredYesColumn), value, Me.dt740_088.ChkLst_DocCredYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocCredNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_DocCredNoColumn), Me.dt740_088.ChkLst_DocCredNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_DocCredNoColumn), value, Me.dt740_088.ChkLst_DocCredNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CredEmergYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CredEmergYesColumn), Me.dt740_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CredEmergYesColumn), value, Me.dt740_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CredEmergNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CredEmergNoColumn), Me.dt740_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CredEmergNoColumn), value, Me.dt740_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Values are typed String in both directions, so a caller storing a flag has to agree with
        ''' every other reader of the column on which text means set.
        ''' </summary>
        Public Property ChkLst_CompAnnoYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CompAnnoYesColumn), Me.dt740_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CompAnnoYesColumn), value, Me.dt740_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CompAnnoNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CompAnnoNoColumn), Me.dt740_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CompAnnoNoColumn), value, Me.dt740_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ConF24Sal and ConF24Acc pairs follow the same split: each property touches only the
        ''' column it names.
        ''' </summary>
        Public Property ChkLst_ConF24SalYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ConF24SalYesColumn), Me.dt740_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24SalYesColumn), value, Me.dt740_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24SalNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ConF24SalNoColumn), Me.dt740_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24SalNoColumn), value, Me.dt740_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ConF24AccYesColumn), Me.dt740_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24AccYesColumn), value, Me.dt740_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_ConF24AccNoColumn), Me.dt740_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24AccNoColumn), value, Me.dt740_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Property order has no effect on storage. Each accessor addresses its cell by column
        ''' object, so these properties can be reordered without changing which data they reach.
        ''' </summary>
        Public Property ChkLst_RitenSubYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RitenSubYesColumn), Me.dt740_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RitenSubYesColumn), value, Me.dt740_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RitenSubNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_RitenSubNoColumn), Me.dt740_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_RitenSubNoColumn), value, Me.dt740_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getters return whatever GetFieldString yields, and these accessors catch nothing, so a
        ''' failure in either base method reaches the caller directly.
        ''' </summary>
        Public Property ChkLst_CreImpIndYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CreImpIndYesColumn), Me.dt740_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CreImpIndYesColumn), value, Me.dt740_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CreImpIndNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_CreImpIndNoColumn), Me.dt740_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_CreImpIndNoColumn), value, Me.dt740_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' These accessors keep no value of their own; each get reads the cell again, so a change
        ''' written to the row by other means is seen on the next read.
        ''' </summary>
        Public Property ChkLst_PerdPregYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_PerdPregYesColumn), Me.dt740_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_PerdPregYesColumn), value, Me.dt740_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PerdPregNo As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_PerdPregNoColumn), Me.dt740_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_088.ChkLst_PerdPregNoColumn), value, Me.dt740_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChkLst_UtiPerPreYes is declared on its own, without a No property beside it, so code
        ''' that walks the checklist in Yes/No pairs has to handle this answer singly.
        ''' </summary>
        Public Property ChkLst_UtiPerPreYes As String
            Get
                Return GetFieldString(Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn), Me.dt740_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As in every setter here, SetField receives the cell's previous value, the new
                ' value and the column name, in that order.
                Me.SetField(Me(Me.dt740_088.ChkLst_UtiPerPreYesColumn), value, Me.dt740_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The checklist answers come in Yes/No pairs, one text column per answer. Each accessor
        ''' passes only its own column to the base helpers, so nothing here ties the two halves of a
        ''' pair together. Callers that need a single answer must keep both columns consistent
        ''' themselves.
        ''' </summary>
        Public Property ChkLst_LibroGiorNo() As String
            Get
                ' The DataRow indexer is given the column object, so it only accepts a column of
                ' this row's table and throws ArgumentException otherwise. The name argument is
                ' read from that same column object, so the two arguments stay in step if the
                ' schema renames the column. How an empty or DBNull cell becomes a string is
                ' decided by GetFieldString, not here.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroGiorNoColumn), Me.dt740_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Get
            Set
                ' The current cell value, the new value and the column name all go to the base
                ' helper together. The write itself, and any handling of Nothing, happens inside
                ' SetField.
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroGiorNoColumn), value, Me.dt740_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every accessor in this block follows the same shape and differs only in the column it
        ''' names. The property name plays no part in which cell is touched. If an accessor is
        ''' copied and only renamed, it will still read and write the source column. Both the Get
        ''' and the Set must be pointed at the new column.
        ''' </summary>
        Public Property ChkLst_RegBeniYes() As String
            Get
                ' Me(column) returns the raw cell as Object. A null cell therefore reaches
                ' GetFieldString as DBNull.Value instead of raising an exception, as a generated
                ' typed-row property would. Turning that value into a String is left entirely to
                ' GetFieldString.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegBeniYesColumn), Me.dt740_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Get
            Set
                ' The Me(...) argument is evaluated before SetField is entered, so the helper
                ' receives the cell's content as it was before this assignment, together with the
                ' new value. With Option Strict Off for the file, any narrowing conversion that
                ' SetField's parameters need is done at run time and is not rejected by the
                ' compiler.
                Me.SetField(Me(Me.dt740_088.ChkLst_RegBeniYesColumn), value, Me.dt740_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegBeniNo() As String
            Get
                ' Reading ChkLst_RegBeniNo never looks at ChkLst_RegBeniYes. For example, after
                ' the Yes property is assigned, this getter still returns whatever the No cell
                ' already held.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegBeniNoColumn), Me.dt740_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Get
            Set
                ' Set has no parameter list, so value is the implicit parameter and has the
                ' property's type, String. Nothing can therefore arrive here when a caller clears
                ' the answer, and this line passes it on unchanged.
                Me.SetField(Me(Me.dt740_088.ChkLst_RegBeniNoColumn), value, Me.dt740_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_LibroInveYes() As String
            Get
                ' If the row has been deleted, indexing it with the default version throws
                ' DeletedRowInaccessibleException before GetFieldString is called. Code that walks
                ' a table which may still hold deleted rows must check RowState before reading any
                ' of these properties.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroInveYesColumn), Me.dt740_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Get
            Set
                ' The setter reads the cell through the same indexer, so an assignment to a
                ' deleted row also fails at Me(...), before SetField is ever reached.
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroInveYesColumn), value, Me.dt740_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_LibroInveNo() As String
            Get
                ' Between BeginEdit and EndEdit the indexer's default version is the proposed
                ' value. During that time this getter returns the uncommitted edit, not the value
                ' last accepted.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_LibroInveNoColumn), Me.dt740_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Get
            Set
                ' Indexing by the DataColumn object avoids the name lookup that a string indexer
                ' would perform. The ColumnName passed with it is only a second argument to the
                ' helper and does not choose which cell is touched.
                Me.SetField(Me(Me.dt740_088.ChkLst_LibroInveNoColumn), value, Me.dt740_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ScritContYes() As String
            Get
                ' Each getter reads the cell again on every call, and nothing is cached on the row
                ' object. A value written to this column through any other path is therefore
                ' visible on the next read.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ScritContYesColumn), Me.dt740_088.ChkLst_ScritContYesColumn.ColumnName)
            End Get
            Set
                ' The coded Short fields of this row test the value against a list of allowed
                ' digits and show a message box when it is not listed. These String setters run no
                ' such test and pass any text straight to SetField.
                Me.SetField(Me(Me.dt740_088.ChkLst_ScritContYesColumn), value, Me.dt740_088.ChkLst_ScritContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ScritContNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ScritContNoColumn), Me.dt740_088.ChkLst_ScritContNoColumn.ColumnName)
            End Get
            Set
                ' These properties belong to the same _740_088Row as the members declared in the
                ' companion partial file. If a property name is used in both files, it is a
                ' duplicate definition and compilation stops.
                Me.SetField(Me(Me.dt740_088.ChkLst_ScritContNoColumn), value, Me.dt740_088.ChkLst_ScritContNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegScrittYes() As String
            Get
                ' ScritCont and RegScritt are separate pairs even though their names share
                ' letters. Each accessor refers only to the columns that carry its own full
                ' prefix.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegScrittYesColumn), Me.dt740_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RegScrittYesColumn), value, Me.dt740_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RegScrittNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RegScrittNoColumn), Me.dt740_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RegScrittNoColumn), value, Me.dt740_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RettFiscF and RettFiscG pairs differ by a single letter. When editing, check that
        ''' the column and its ColumnName refer to the same letter in both the getter and the
        ''' setter.
        ''' </summary>
        Public Property ChkLst_RettFiscFYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscFYesColumn), Me.dt740_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscFYesColumn), value, Me.dt740_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscFNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscFNoColumn), Me.dt740_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscFNoColumn), value, Me.dt740_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscGYes() As String
            Get
                ' A G accessor must name G columns in both its getter and its setter. If the
                ' getter pointed at an F column, reads and writes would go to different cells, and
                ' the indexer would not object, because both columns belong to this table.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscGYesColumn), Me.dt740_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscGYesColumn), value, Me.dt740_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RettFiscGNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RettFiscGNoColumn), Me.dt740_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RettFiscGNoColumn), value, Me.dt740_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDeduYes() As String
            Get
                ' DocDedu, DocDetr and DocCred are three independent Yes/No pairs, six columns in
                ' all. A write through any one of these six properties changes only its own
                ' column.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocDeduYesColumn), Me.dt740_088.ChkLst_DocDeduYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDeduYesColumn), value, Me.dt740_088.ChkLst_DocDeduYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDeduNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocDeduNoColumn), Me.dt740_088.ChkLst_DocDeduNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDeduNoColumn), value, Me.dt740_088.ChkLst_DocDeduNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDetrYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocDetrYesColumn), Me.dt740_088.ChkLst_DocDetrYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDetrYesColumn), value, Me.dt740_088.ChkLst_DocDetrYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocDetrNo() As String
            Get
                ' Option Strict Off applies only to how this file's own expressions are compiled.
                ' A caller in a file with strict checking still sees an ordinary String property.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocDetrNoColumn), Me.dt740_088.ChkLst_DocDetrNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocDetrNoColumn), value, Me.dt740_088.ChkLst_DocDetrNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocCredYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocCredYesColumn), Me.dt740_088.ChkLst_DocCredYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocCredYesColumn), value, Me.dt740_088.ChkLst_DocCredYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocCredNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DocCredNoColumn), Me.dt740_088.ChkLst_DocCredNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DocCredNoColumn), value, Me.dt740_088.ChkLst_DocCredNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CredEmergYes() As String
            Get
                ' Declaration order has no effect on behaviour. Each property finds its column
                ' through the column object, not by its position, so reordering these accessors or
                ' the table's columns leaves every mapping intact.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CredEmergYesColumn), Me.dt740_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_CredEmergYesColumn), value, Me.dt740_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CredEmergNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CredEmergNoColumn), Me.dt740_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_CredEmergNoColumn), value, Me.dt740_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CompAnnoYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CompAnnoYesColumn), Me.dt740_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_CompAnnoYesColumn), value, Me.dt740_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CompAnnoNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CompAnnoNoColumn), Me.dt740_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_CompAnnoNoColumn), value, Me.dt740_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ConF24Sal and ConF24Acc are separate column pairs with near-identical names. Swapping
        ''' their column references would compile cleanly and store each answer under the other
        ''' pair.
        ''' </summary>
        Public Property ChkLst_ConF24SalYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConF24SalYesColumn), Me.dt740_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24SalYesColumn), value, Me.dt740_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24SalNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConF24SalNoColumn), Me.dt740_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24SalNoColumn), value, Me.dt740_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccYes() As String
            Get
                ' A write to ChkLst_ConF24AccYes goes only to the Acc column. The Sal pair above
                ' keeps its own values, so the two pairs can hold different answers at the same
                ' time.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConF24AccYesColumn), Me.dt740_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24AccYesColumn), value, Me.dt740_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ConF24AccNoColumn), Me.dt740_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ConF24AccNoColumn), value, Me.dt740_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RitenSubYes() As String
            Get
                ' The getter returns whatever GetFieldString makes of the cell. Code that compares
                ' answers should therefore read through these properties and not through the
                ' DataRow directly, where a null cell would appear as DBNull.Value.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RitenSubYesColumn), Me.dt740_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RitenSubYesColumn), value, Me.dt740_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RitenSubNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_RitenSubNoColumn), Me.dt740_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_RitenSubNoColumn), value, Me.dt740_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CreImpIndYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CreImpIndYesColumn), Me.dt740_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Get
            Set
                ' Writing the same text twice still calls SetField both times, because this setter
                ' does not compare the old and new values first. Any skipping of unchanged values
                ' would have to happen inside that helper.
                Me.SetField(Me(Me.dt740_088.ChkLst_CreImpIndYesColumn), value, Me.dt740_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_CreImpIndNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_CreImpIndNoColumn), Me.dt740_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_CreImpIndNoColumn), value, Me.dt740_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adding a new answer needs its column property on _740_088DataTable first. Without it, an
        ''' accessor here cannot refer to the column and will not compile.
        ''' </summary>
        Public Property ChkLst_PerdPregYes() As String
            Get
                ' The PerdPreg pair is the last set of Yes/No accessors in this partial. A pair
                ' added after it needs both a Yes and a No accessor if callers are to treat it
                ' like the others.
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PerdPregYesColumn), Me.dt740_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PerdPregYesColumn), value, Me.dt740_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PerdPregNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PerdPregNoColumn), Me.dt740_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Get
            Set
                ' Like every setter in this block, it gives the caller no result. A failure can
                ' only show up as an exception from the indexer or from SetField.
                Me.SetField(Me(Me.dt740_088.ChkLst_PerdPregNoColumn), value, Me.dt740_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

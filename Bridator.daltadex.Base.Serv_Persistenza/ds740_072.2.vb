' Declares a data table, named "740_072" or after a given table, whose constructors both set the
' same fixed database name, year, schema, update order and program namespace.
Partial Public Class ds740_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _740_072DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

#Region "Costruttori"
    Friend Sub New()
        MyBase.New("740_072")
        ' InitClass runs only in this constructor; the table-based constructor below does not call
        ' it.
        InitClass()
        'Impostazione Proprietà Database
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub
    Friend Sub New(ByVal table As System.Data.DataTable)
        ' Only the source table's name is passed to the base constructor.
        MyBase.New(table.TableName)
        'Impostazione Proprietà Database
        Me.NomeDatabase = "BNSTUDIO-2025"
        Me.YearForDbUnico = "2025"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "daltadex"
    End Sub
#End Region

End Class

End Class

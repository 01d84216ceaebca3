' Gives a typed table fixed persistence settings (database name, year, empty schema, update order
' zero, program namespace), assigned identically by both constructors.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Names the table "740_006" and runs InitClass before the settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_006")
            InitClass()

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Reuses only the given table's name and does not call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "daltadex"
        End Sub

    End Class

End Class

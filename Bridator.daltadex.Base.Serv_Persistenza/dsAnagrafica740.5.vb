' Both constructors of the nested 740_088 table assign the same database name, year, empty schema,
' update order 1 and program namespace after the base constructor runs.
Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    Partial Public Class _740_088DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Names the table with the fixed "740_088" and calls InitClass before the property
        ''' assignments.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_088")
            Call InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes its name from the passed table and, unlike the parameterless constructor, does not
        ''' call InitClass.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 1
            Me.ProgramNs = "daltadex"
        End Sub

    End Class

End Class

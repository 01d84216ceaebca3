' Builds this typed table from an existing DataTable, taking only its name and filling the base
' class's configuration properties with fixed values.
Option Strict On
Option Explicit On

Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '===============================================
    ' Classe/Oggetto: _740_035DataTable
    '===============================================
    Partial Public Class _740_035DataTable
       Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
       Implements System.Collections.IEnumerable

       '-----------------------------------------------------------------------------------------
       Friend Sub New(ByVal table As DataTable)
          ' Only the source table's name is passed to the base constructor, and a Nothing table
          ' throws here before any property is set.
          MyBase.New(table.TableName)

          ' Literals are fixed, so every instance built through this constructor gets identical
          ' settings whatever table is passed.
          Me.NomeDatabase = "TELROTRO-2025"
          Me.YearForDbUnico = "2025"
          Me.Schema = ""
          Me.OrdineAggiornamento = 0
          Me.ProgramNs = "daltadex"

       End Sub

    End Class

End Class

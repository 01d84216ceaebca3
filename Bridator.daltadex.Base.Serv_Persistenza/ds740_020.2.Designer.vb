Option Explicit On
Option Strict On

Partial Public Class ds740_020
Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_020DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Friend Sub New()
            MyBase.New("740_020")
            Me.InitClass()
            '根据设置，设定特定属性
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            '根据设置，设定特定属性
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub
        
    End Class
    
End Class

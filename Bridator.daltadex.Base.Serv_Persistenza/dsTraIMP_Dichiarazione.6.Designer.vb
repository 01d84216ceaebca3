Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
	Inherits DataSetBase
	
    Partial Public Class _IMP_072DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Friend Sub New()
            MyBase.New("IMP_072")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 2
            Me.ProgramNs = "daltadex"
        End Sub

    End Class
End Class

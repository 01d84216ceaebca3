' Stand-in for the maker's framework (Bridator.Framework.Base.Serv_DefBase): not the real library,
' only the members that the 740 parts call, doing their work on System.Data.
<Serializable()> _
Public Class DataTableBase
    Inherits DataTable

    ''' <summary>Database that holds the table.</summary>
    Public Property NomeDatabase As String = ""
    ''' <summary>Year of the table when all years share one database.</summary>
    Public Property YearForDbUnico As String = ""
    Public Property Schema As String = ""
    ''' <summary>Order in which the tables of a set are written.</summary>
    Public Property OrdineAggiornamento As Integer
    Public Property ProgramNs As String = ""

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal tableName As String)
        MyBase.New(tableName)
    End Sub

End Class

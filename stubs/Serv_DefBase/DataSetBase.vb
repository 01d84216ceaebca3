' Stand-in for the maker's framework (Bridator.Framework.Base.Serv_DefBase): not the real library,
' only the members that the 740 parts call, doing their work on System.Data.
Imports System.Runtime.Serialization

<Serializable()> _
Public Class DataSetBase
    Inherits DataSet

    ''' <summary>When True, SetField writes text in upper case.</summary>
    Public Property UcaseString As Boolean = True

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>The derived set reads its own schema and rows from info.</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
    End Sub

    ''' <summary>The first table whose type is objtype, else Nothing.</summary>
    Public Overridable Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each t As DataTable In Tables
            If Object.Equals(t.GetType, objtype) Then Return TryCast(t, DataTableBase)
        Next
        Return Nothing
    End Function

End Class

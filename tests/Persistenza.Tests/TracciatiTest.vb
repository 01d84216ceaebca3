Imports System.Collections.Generic
Imports System.Data
Imports RALNELIA.daltadex.Base.Serv_PerSysTracont
Imports Xunit

' The fixed-width reader slices each record of a file by RetLenTab.
Public Class TracciatiTest

    ''' <summary>
    ''' For each of the 12 tables, the ExtLenCampoOrg widths of its columns must add up to
    ''' RetLenTab. For example, fields of width 10, 5 and 3 need a RetLenTab of 18.
    ''' </summary>
    <Fact>
    Public Sub LunghezzaRecordUgualeSommaCampi()
        Dim ds As New dsTmpTraPF()
        Dim lstErrori As New List(Of String)
        For Each dt As DataTable In ds.Tables
            Dim intSomma As Integer = 0
            For Each dc As DataColumn In dt.Columns
                intSomma += CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            Next
            ' Passing the table through CObj makes the call to RetLenTab late-bound, so it is
            ' resolved on the table's runtime type at run time.
            Dim intLenTab As Integer = CObj(dt).RetLenTab
            If intSomma <> intLenTab Then lstErrori.Add(dt.TableName & ": campi " & intSomma & ", RetLenTab " & intLenTab)
        Next
        Assert.Equal(12, ds.Tables.Count)
        Assert.Empty(lstErrori)
    End Sub

End Class

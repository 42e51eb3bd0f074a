Imports System.Net

' Needs the site served as the README says (host/start.sh).
<Collection("Shop database")>
Public Class PageTests

    Private Shared Function GetPage() As String
        Try
            Return New WebClient().DownloadString("http://127.0.0.1:8080/ShowLordaTor.aspx")
        Catch ex As WebException When ex.Response IsNot Nothing
            Return New IO.StreamReader(ex.Response.GetResponseStream()).ReadToEnd()
        End Try
    End Function

    <Fact>
    Public Sub ThePageShowsTheExcisePurchaseOrder()
        Enter()
        Dim Page = GetPage()
        Assert.Contains("EXCISE PURCHASE ORDER", Page)
        Assert.Contains("<td class=""cellStyleDesc"">Wool Blazer</td>", Page)
        Assert.Contains("<td class=""celltotMRPTotal"">16988.00</td>", Page)
        Assert.Contains("<td class=""cellGrTotal"">9097.50</td>", Page)
    End Sub

    <Fact>
    Public Sub WithNoSuchPOThePageShowsTheError()
        Enter("DELETE FROM POHeader")
        Assert.Contains("ssp_POCopyHeaderXML", GetPage())
    End Sub

End Class

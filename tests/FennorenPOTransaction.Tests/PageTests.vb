Imports System.Net

''' <summary>ShowPO4Calveren.aspx as the site that run.sh starts serves it.</summary>
Public Class PageTests

    Private Shared Function GetPage(ByVal query As String) As String
        Using client As New WebClient
            Return client.DownloadString("http://127.0.0.1:8088/shopaid/ShowPO4Calveren.aspx?" & query)
        End Using
    End Function

    <Fact>
    Public Sub SampleOrderShowsItsNumberProductsAndTotal()
        Dim page As String = GetPage("StoreCode=1&TransactionDate=2026-12-01&TransactionNumber=101&IsPending=false")

        Assert.Contains("<td class=""CellPONo"">101</td>", page)
        Assert.Contains("<td class=""cellSNo"">1</td><td class=""cellPName"">Paracetamol 500mg</td>", page)
        Assert.Contains("<td class=""cellSNo"">3</td><td class=""cellPName"">Cough Syrup 100ml</td>", page)
        Assert.Contains("<td class=""cellTotAmt"">1176.38</td>", page)
        Assert.Contains("<img src=""/shopaid/logo/SylezoWorld/POLogo.jpg""", page)
        Assert.DoesNotContain("lblResult", page)
    End Sub

    <Fact>
    Public Sub CancelledOrderShowsItsTitleAndWatermark()
        Dim page As String = GetPage("StoreCode=2&TransactionDate=2026-12-03&TransactionNumber=201&IsPending=false")

        Assert.Contains("Purchase Order Cancelled", page)
        Assert.Matches("<div class=""watermark""[^>]*>\s*CANCELLED\s*</div>", page)
    End Sub

    <Fact>
    Public Sub UnknownOrderShowsTheErrorAndNoReport()
        Dim page As String = GetPage("StoreCode=1&TransactionDate=2026-12-01&TransactionNumber=999&IsPending=false")

        Assert.Contains("<div id=""lblResult"">P0001: Purchase order 999 of 2026-12-01 not found - ssp_POCopyHeaderXML</div>", page)
        Assert.DoesNotContain("rptViewer", page)
    End Sub

End Class

Imports System.Net
Imports Xunit

''' <summary>Test.aspx as its users open it, on the site that the test command serves on 127.0.0.1:8080.</summary>
Public Class TestPageTests

    <Fact>
    Public Sub ShowsTheTransferOutCopyInTheViewer()
        Dim bands = TransferOutPrintTests.PrintedBands(New WebClient().DownloadString("http://127.0.0.1:8080/Test.aspx"))

        Assert.Contains("Central(CTR)", bands(0).Value)
        Assert.Contains("Warehouse(WH)", bands(0).Value)
        Assert.Contains("<br /><br />Stock TOCopy<br />", bands(0).Value)
        Assert.Equal({"1", "P1001", "Cotton Shirt", "Blue", "M", "3", "12.50", "37.50"}, bands(3).Value)
        Assert.Equal({"Total", "10.00", "128.75"}, bands(9).Value)
        Assert.Contains("Thank you for your business", bands(10).Value)
    End Sub

End Class

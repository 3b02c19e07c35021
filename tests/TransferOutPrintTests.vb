Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Web
Imports System.Web.UI
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Web
Imports Fennoren.Shopaid.Interfaces
Imports Xunit

''' <summary>SynoNo's transfer-out copy, plugged in, printed and rendered as the page does it.</summary>
Public Class TransferOutPrintTests

    ''' <summary>Prints transfer "TO" number of 2016-09-30 from store 2; each band's control texts in order.</summary>
    Private Shared Function Print(ByVal number As Integer, ByVal toStore As Integer) As List(Of KeyValuePair(Of String, String()))
        ' Once a context is set, Mono's System.Web reads the configuration of the web application that it
        ' takes this process for: make that the test's folder, which holds a copy of the site's web.config.
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        AppDomain.CurrentDomain.SetData(".:!MonoAspNetHostedApp!:.", "yes")
        HttpContext.Current = New HttpContext(New HttpRequest("Test.aspx", "http://localhost/Test.aspx", ""), New HttpResponse(TextWriter.Null))
        Dim format As ITOPrint = TOPrintFormatFactory.PlugFormat("SynoNo")
        format.TransactionNumber = number
        format.TransactionSeries = "TO"
        format.TransactionDate = CDate("2016-09-30")
        format.Type = "TOCopy"
        format.ToStoreCode = toStore
        format.TerminalNumber = 1
        format.StoreCode = 2
        Dim viewer As New ReportViewer()
        viewer.Report = CType(format.CreatePrint(), XtraReport)
        Dim html As New StringWriter()
        viewer.RenderControl(New HtmlTextWriter(html))
        Return PrintedBands(html.ToString())
    End Function

    ''' <summary>The bands that the report viewer rendered: each band's kind and its control texts in order.</summary>
    Friend Shared Function PrintedBands(ByVal html As String) As List(Of KeyValuePair(Of String, String()))
        Return Regex.Matches(html, "<div class=""(\w+Band)"">((?:<div>.*?</div>)*)</div>").Cast(Of Match)() _
            .Select(Function(band) New KeyValuePair(Of String, String())(band.Groups(1).Value, _
                Regex.Matches(band.Groups(2).Value, "<div>(.*?)</div>").Cast(Of Match)().Select(Function(text) text.Groups(1).Value).ToArray())) _
            .ToList()
    End Function

    <Fact>
    Public Sub PrintsTheTransferOutCopy()
        Dim bands = Print(5, 1)

        Assert.Equal({"ReportHeaderBand", "PageHeaderBand", "GroupHeaderBand", "DetailBand", "DetailBand", "DetailBand", _
                      "DetailBand", "DetailBand", "DetailBand", "GroupFooterBand", "ReportFooterBand", "PageFooterBand"}, _
                     bands.Select(Function(band) band.Key))
        ' The cellFrom* labels hold the destination store 1, the cellTo* labels the source store 2.
        Assert.Equal({"Bellalor Fashions", "(Copy for Sales Tax Purpose)", "Central(CTR)", _
                      "12 Market Road<br />Block A<br />Chennai", _
                      "Phone : 044-2345678<br />TIN Number : 33AAACT1234<br />CIN Number  : U52100TN", _
                      "Phone : 044-8765432<br />TIN Number : 33AAACW5678<br />CIN Number  : U52100TW", _
                      "7 Industrial Estate<br />Guindy<br />Chennai", "Warehouse(WH)", _
                      " Date : 30/09/2016", ": TO5", "Transfer Out No ", "<br /><br />Stock TOCopy<br />"}, bands(0).Value)
        Assert.Equal({"1", "P1001", "Cotton Shirt", "Blue", "M", "3", "12.50", "37.50"}, bands(3).Value)
        Assert.Equal({"2", "P1002", "Denim Jeans", "Black", "32", "2", "40.00", "80.00"}, bands(4).Value)
        Assert.Equal({"3", "P1003", "Ankle Socks", "White", "Free", "5", "2.25", "11.25"}, bands(5).Value)
        ' Three lines are padded with three blank rows.
        For Each blank In bands.Skip(6).Take(3)
            Assert.All(blank.Value, Sub(text) Assert.Equal("", text))
        Next
        Assert.Equal({"Total", "10.00", "128.75"}, bands(9).Value)
        Assert.Contains("Thank you for your business", bands(10).Value)
    End Sub

    <Fact>
    Public Sub TotalsTheLinesUnderACommaDecimalCulture()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            Dim bands = Print(5, 1)

            Assert.Equal("37,50", bands(3).Value.Last())
            Assert.Equal({"Total", "10,00", "128,75"}, bands(9).Value)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub PrintsAgainAfterMorePrintsThanTheDatabaseTakesConnections()
        ' PostgreSQL takes 100 connections at once by default.
        For i As Integer = 1 To 100
            Print(5, 1)
        Next
        Assert.Equal({"Total", "10.00", "128.75"}, Print(5, 1)(9).Value)
    End Sub

    <Fact>
    Public Sub PrintsFiveLinesWithoutBlankRows()
        Dim bands = Print(9, 1)

        Assert.Equal(5, bands.Where(Function(band) band.Key = "DetailBand").Count())
        Assert.Equal({"5", "P1005", "Wool Scarf", "Grey", "Free", "1", "15.25", "15.25"}, bands(7).Value)
        Assert.Equal({"Total", "5.00", "100.00"}, bands(8).Value)
    End Sub

    <Theory>
    <InlineData(999, 1, "Invalid Header: No Record Found")>
    <InlineData(6, 1, "Invalid Detail: No Record Found")>
    <InlineData(8, 99, "99 - ssp_GetStoreDetails4PrintOut")>
    Public Sub RefusesATransferItCannotPrint(ByVal number As Integer, ByVal toStore As Integer, ByVal message As String)
        Assert.Equal(message, Assert.Throws(Of ApplicationException)(Sub() Print(number, toStore)).Message)
    End Sub

    <Fact>
    Public Sub HeadsACancelledTransferAsCancelled()
        Assert.Equal("Stock Transferout Copy  Cancelled", Print(7, 1)(0).Value.Last())
    End Sub

End Class

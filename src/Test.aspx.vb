' On load, builds two reports from fixed transaction values through plugged print formats: a
' transfer-order copy, then an invoice print whose optional settings come from ViewState. Both are
' assigned to the same viewer, so when the second succeeds it replaces the first. ErrChk holds a
' marker of the last step reached, and the shown code never displays it.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Security
Imports DevExpress.Utils
Imports Fennoren.Shopaid.Interfaces
Public Class Test
    Inherits System.Web.UI.Page
    Private checkMode As Boolean = True
    Private ErrChk As String = ""
    Private Con As System.Data.Common.DbConnection
    Private AllowUserToExport As Integer = 0

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A failure leaves the viewer with whichever report was last assigned, or none, and its
        ' message shows in lblResult.
        Try


            Dim objListPrint As Fennoren.Shopaid.Interfaces.ITOPrint = TOPrintFormatFactory.PlugFormat("SynoNo")

            objListPrint.TransactionNumber = 5
            objListPrint.TransactionSeries = "TO"
            objListPrint.TransactionDate = CDate("2016-09-30")
            objListPrint.Type = "TOCopy"
            objListPrint.ToStoreCode = 1
            objListPrint.TerminalNumber = 1
            objListPrint.StoreCode = 2
            ' CreatePrint's result is cast to XtraReport, so a format returning any other type
            ' throws InvalidCastException here.
            rptViewer.Report = CType(objListPrint.CreatePrint, XtraReport)

            Dim objInvoicePrint As Fennoren.Shopaid.Interfaces.IInvoicePrint = InvoiceFormatFactory.PlugFormat("BellalorGRN")

            With objInvoicePrint
                ' Each ErrChk assignment overwrites the previous one, so after a failure it names
                ' the last marker passed; for example, it holds "5.3" if setting StoreCode threw.
                ErrChk = "5"

                ErrChk = "Trandate" & CStr(CDate(ViewState("TransactionDate"))) & "Trannumber" & CStr(CDate(ViewState("TransactionDate")))


                .TransactionDate = CDate("2015-11-03")
                ErrChk = "5.1"
                .TransactionNumber = 182
                ErrChk = "5.2"
                .TransactionSeries = "PC"
                ErrChk = "5.3"
                .StoreCode = 1
                ErrChk = "5.4"
                .TerminalNumber = 1
                ErrChk = "5.5"
                ErrChk = "6"
                ' A missing entry is Nothing, which VB string comparison treats as equal to "", so
                ' it goes to the False branch instead of reaching CBool.
                If ViewState("isTempGRN") <> "" Then
                    .isTempGRN = CBool(ViewState("isTempGRN"))
                Else
                    .isTempGRN = False
                End If
                .Mode = CStr(ViewState("Mode"))
                .Type = CStr(ViewState("Type"))
                .FilePath = CStr(ViewState("FilePath"))
                .ImagePath = CStr(ViewState("ImagePath"))


                ErrChk = "7"
                rptViewer.Report = CType(.CreatePrint, XtraReport)

            End With
        Catch ex As Exception
            lblResult.InnerText = ex.Message
        End Try


    End Sub

End Class

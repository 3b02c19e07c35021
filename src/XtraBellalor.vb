' Works out each row's amount as quantity times MRP, hides zero amounts, and keeps a running sum
' that the total cell prints once the rows are done.
Imports System.Drawing.Printing

Public Partial Class XtraBellalor
    Inherits DevExpress.XtraReports.UI.XtraReport
    Dim Amount As Double = 0.0
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private Sub XtraBellalor_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Each generated document sums its own lines.
        Amount = 0.0
    End Sub
    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAmount.BeforePrint
        Try
            ' Val turns non-numeric text into 0, so a blank quantity gives "0.00"; quantity "3"
            ' with MRP "2.5" gives "7.50".
            cellAmount.Text = Format(Val(CellQty.Text) * Val(cellMRP.Text), "FIXED")
            Amount = Amount + CDbl(cellAmount.Text)
            ' The text is compared as a number, so "0.00" is blanked; this runs after the sum,
            ' which adds nothing for zero.
            If cellAmount.Text = 0 Then
                cellAmount.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotalAmount.BeforePrint
        ' Shows only the rows printed before this cell.
        cellTotalAmount.Text = Format(Amount, "FIXED")
    End Sub

End Class

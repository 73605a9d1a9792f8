' Print-time handlers that blank zero-valued rate and amount cells and right-align number cells
' containing a period, each ignoring any exception so the page still prints.
Imports Fennoren.UtlStr
Imports Fennoren.UtlCls
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.data
Partial Public Class RBill4Bribero
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub cellRate_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellRate.PrintOnPage
        Try
            ' Val reads only the leading numeric part, so "0.00", empty text or non-numeric text
            ' all yield 0 and print blank.
            If Val(cellRate.Text) = 0 Then
                cellRate.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cellAmount_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellAmount.PrintOnPage
        Try
            If Val(cellAmount.Text) = 0 Then
                cellAmount.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cellNo_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles cellNo.PrintOnPage
        Try
            ' Text without a period keeps its designed alignment, so "3.1" right-aligns while "3"
            ' stays unchanged.
            If cellNo.Text.Contains(".") = True Then
                cellNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class

' Reformats a report's expiry-date cell to month and two-digit year just before it prints.
Imports Fennoren.Shopaid

Public Class RTOPrintForZalvivio

    Dim Amount As Double = 0

    Private Sub cellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAmount.BeforePrint

        Try

        Catch Ex As Exception

        End Try

    End Sub

    Private Sub CellExpDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles CellExpDate.BeforePrint
        Try
            ' The cell's text is parsed as a date, so a month 3 in a year ending 24 prints as
            ' 03/24; text that fails to parse throws, and the empty Catch leaves it unchanged.
            CellExpDate.Text = Format(Convert.ToDateTime(CellExpDate.Text), "MM/yy")

        Catch Ex As Exception

        End Try
    End Sub

End Class

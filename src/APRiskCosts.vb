''' <summary>
''' Before either cost cell prints, its text colour is set to red when the text starts with a minus
''' sign, otherwise black.
''' </summary>
Public Class APRiskCosts

    Private Sub XrTableCellAPCost_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCellAPDamageCost.BeforePrint, XrTableCellAPCost.BeforePrint
        Dim cell As DevExpress.XtraReports.UI.XRTableCell = sender
        ' The Nothing check runs first so StartsWith is never called on Nothing, and such cells
        ' print black.
        If Not cell.Text Is Nothing AndAlso cell.Text.StartsWith("-") Then
            cell.ForeColor = System.Drawing.Color.Red
        Else
            cell.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

End Class

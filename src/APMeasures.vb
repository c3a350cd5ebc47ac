Imports DevExpress.XtraReports.UI
Imports System.Drawing
Imports System.Drawing.Printing

Public Class APMeasures


    ''' <summary>
    ''' Valorize in red the negative value
    ''' </summary>
    Private Sub XrTableCellBEY1_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrTableCellBEY5.BeforePrint, XrTableCellBEY4.BeforePrint, XrTableCellBEY3.BeforePrint, XrTableCellBEY2.BeforePrint, XrTableCellBEY1.BeforePrint, XrTableCellBEY1T.BeforePrint, XrTableCellBEY2T.BeforePrint, XrTableCellBEY3T.BeforePrint, XrTableCellBEY4T.BeforePrint, XrTableCellBEY5T.BeforePrint

        Dim cell As XRTableCell = DirectCast(sender, XRTableCell)

        ' Tests the formatted text; caption cells share this handler too.
        If cell.Text IsNot Nothing AndAlso cell.Text.StartsWith("-") Then
            cell.ForeColor = Color.Red
        Else
            ' Reset per row, or red from a negative row would stay on later rows.
            cell.ForeColor = Color.Black
        End If
    End Sub

    ' The designer's image, kept so that an implemented row printed after a "-" row shows it again.
    Private isImplementedImage As Image

    Private Sub XrPicIsImplemented_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles XrPicIsImplemented.PrintOnPage
        Dim pic As XRPictureBox = DirectCast(sender, XRPictureBox)

        ' No tag or a "-" tag prints the box without an image; other rows print the designer's image.
        If isImplementedImage Is Nothing Then isImplementedImage = pic.Image
        If pic.Tag Is Nothing OrElse pic.Tag = "-" Then
            pic.Image = Nothing
        Else
            pic.Image = isImplementedImage
        End If
    End Sub
End Class

' Colours negative amounts red in the five handled table cells and shows or hides a picture box's
' icon for each row, both decided in BeforePrint handlers.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Public Class APCosts

    Private Sub XrTableCellBEY1_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles XrTableCellBEY1.BeforePrint, _
                                                                                                        XrTableCellBEY2.BeforePrint, _
                                                                                                        XrTableCellBEY3.BeforePrint, _
                                                                                                        XrTableCellBEY4.BeforePrint, _
                                                                                                        XrTableCellBEY5.BeforePrint
        Dim cell As XRTableCell = CType(sender, XRTableCell)
        ' Text starting with "-" counts as negative, so "-12.50" prints red, while Nothing or
        ' "12.50" resets the colour.
        If Not cell.Text Is Nothing AndAlso cell.Text.StartsWith("-") Then
            cell.ForeColor = Drawing.Color.Red
        Else
            ' Reset on every row, otherwise a red set for an earlier negative value would stay on
            ' later rows.
            cell.ForeColor = Drawing.Color.Empty
        End If
    End Sub

    ' The designer's icon, put back for an implemented measure after a row that cleared it.
    Private implementedImage As Drawing.Image

    Private Sub XrPicIsImplemented_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles XrPicIsImplemented.BeforePrint
        Dim pic As XRPictureBox = CType(sender, XRPictureBox)
        ' The image is captured only on the first print, before any row has set it to Nothing.
        If implementedImage Is Nothing Then implementedImage = pic.Image
        ' A Tag of Nothing or "-" hides the icon; any other Tag restores the captured image.
        If pic.Tag Is Nothing OrElse pic.Tag = "-" Then
            pic.Image = Nothing
        Else
            pic.Image = implementedImage
        End If
    End Sub
End Class

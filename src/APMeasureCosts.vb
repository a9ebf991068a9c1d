' Colours negative cost values red in a DevExpress report by handling BeforePrint for two table
' cells and resetting non-negative values to the default colour.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class APMeasureCosts

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub XrTableCellAPCost_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCellAPCost.BeforePrint, XrTableCellAPDamageCost.BeforePrint
        Dim cell As XRTableCell = CType(sender, XRTableCell)
        If Not cell.Text Is Nothing Then
            If cell.Text.StartsWith("-") Then
                cell.ForeColor = Color.Red
            Else
                ' Color.Empty restores the inherited colour, so red from an earlier negative row
                ' does not stay on later rows.
                cell.ForeColor = Color.Empty
            End If
        End If
    End Sub
End Class

' Report type derived from BaseReport; its constructor sets the report up by calling
' InitializeComponent.
Imports DevExpress.XtraReports.UI
Partial Public Class AUDeficiencyInformation
    Inherits BaseReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DetailReport2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles DetailReport2.BeforePrint

    End Sub
End Class

''' <summary>
''' Runs one report as a caller does: creates it, reads the XML data into the DataSet it binds
''' (its DataSource, else its chart's) and exports the page.
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: ReportExample <ReportClass> <data.xml> <out.html>")
            Return 2
        End If
        Dim reportType As Type = GetType(BaseReport).Assembly.GetType("TorveTo.ReportLibrary." & args(0), True)
        Dim report As XtraReport = CType(Activator.CreateInstance(reportType), XtraReport)
        Dim data As DataSet = If(TryCast(report.DataSource, DataSet), ChartData(report.Bands))
        If data IsNot Nothing Then data.ReadXml(args(1))
        report.ExportToHtml(args(2))
        Console.WriteLine("wrote " & args(2))
        Return 0
    End Function

    Private Function ChartData(ByVal controls As IEnumerable(Of XRControl)) As DataSet
        For Each control As XRControl In controls
            If TypeOf control Is XRChart Then Return TryCast(CType(control, XRChart).DataSource, DataSet)
            Dim found As DataSet = ChartData(control.Controls)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module

''' <summary>Exports a report as a caller does and returns the page.</summary>
Module Html

    Function Export(ByVal report As XtraReport) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            report.ExportToHtml(path)
            Return File.ReadAllText(path)
        Finally
            File.Delete(path)
        End Try
    End Function

    ''' <summary>The text of the first element whose class is name, searching from start.</summary>
    Function TextOf(ByVal page As String, ByVal name As String, Optional ByVal start As Integer = 0) As String
        Dim match As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(page.Substring(start), "class=""" & name & """[^>]*>([^<]*)")
        Return If(match.Success, Net.WebUtility.HtmlDecode(match.Groups(1).Value), Nothing)
    End Function

    ''' <summary>Asserts that elements holding these texts stand on the page in this order.</summary>
    Sub AssertInOrder(ByVal page As String, ParamArray texts As String())
        Dim at As Integer = -1
        For Each text As String In texts
            Dim found As Integer = page.IndexOf(">" & Net.WebUtility.HtmlEncode(text) & "<", at + 1)
            Assert.True(found > at, text & " is missing or out of order")
            at = found
        Next
    End Sub

End Module

' Stand-in for the DevExpress print engine (not the real product): prints a report once over its
' DataSet, band by band, and renders each printed control as one plain HTML element.
Imports System.Net
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Friend Class ReportPrinter

        ''' <summary>A band's data member and the row it is printing.</summary>
        Private Class Frame
            Public Member As String
            Public Row As DataRow
        End Class

        Private ReadOnly report As XtraReport
        Private ReadOnly frames As New List(Of Frame)
        Private ReadOnly html As New StringBuilder()
        Private source As DataSet

        Public Sub New(ByVal report As XtraReport)
            Me.report = report
        End Sub

        Public Function Print() As String
            html.Append("<html><body>").AppendLine()
            report.OnBeforePrint()
            PrintReportBase(report)
            html.Append("</body></html>").AppendLine()
            Return html.ToString()
        End Function

        Private Sub PrintReportBase(ByVal owner As XtraReportBase)
            Dim outerSource As DataSet = source
            If TypeOf owner.DataSource Is DataSet Then source = CType(owner.DataSource, DataSet)
            Dim bands As List(Of Band) = owner.Bands.Distinct().ToList()
            Dim isReport As Boolean = owner Is report
            If isReport Then PrintBands(bands.OfType(Of TopMarginBand)())
            PrintBands(bands.OfType(Of ReportHeaderBand)())
            PrintBands(bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(b) b.Level))
            Dim detail As DetailBand = bands.OfType(Of DetailBand)().FirstOrDefault()
            Dim rows As List(Of DataRow) = RowsOf(owner)
            If rows Is Nothing Then
                PrintDetail(detail, bands, Nothing)
            ElseIf rows.Count = 0 AndAlso isReport Then
                For i As Integer = 1 To report.ReportPrintOptions.DetailCountOnEmptyDataSource
                    PrintDetail(detail, bands, Nothing)
                Next
            Else
                For Each row As DataRow In Sorted(rows, detail)
                    frames.Add(New Frame With {.Member = owner.DataMember, .Row = row})
                    PrintDetail(detail, bands, row)
                    frames.RemoveAt(frames.Count - 1)
                Next
            End If
            PrintBands(bands.OfType(Of GroupFooterBand)())
            If isReport Then PrintBands(bands.OfType(Of BottomMarginBand)())
            source = outerSource
        End Sub

        Private Sub PrintDetail(ByVal detail As DetailBand, ByVal bands As List(Of Band), ByVal row As DataRow)
            If detail IsNot Nothing Then PrintBand(detail)
            For Each detailReport As DetailReportBand In bands.OfType(Of DetailReportBand)()
                detailReport.OnBeforePrint()
                PrintReportBase(detailReport)
            Next
        End Sub

        ''' <summary>
        ''' The rows a report or detail report prints: Nothing when it has no data member; else the
        ''' child rows, along the member's relations, of the row its enclosing band prints, or a whole
        ''' table when no enclosing band prints a row of the member's leading part.
        ''' </summary>
        Private Function RowsOf(ByVal owner As XtraReportBase) As List(Of DataRow)
            If String.IsNullOrEmpty(owner.DataMember) OrElse source Is Nothing Then Return Nothing
            Dim rest As String = Nothing
            Dim row As DataRow = EnclosingRow(owner.DataMember, rest)
            Dim rows As List(Of DataRow)
            If row Is Nothing Then
                Dim parts As String() = owner.DataMember.Split("."c)
                Dim table As DataTable = source.Tables(parts(0))
                If table Is Nothing Then Return New List(Of DataRow)()
                rows = table.Rows.Cast(Of DataRow)().ToList()
                rest = String.Join(".", parts.Skip(1))
            Else
                rows = New List(Of DataRow) From {row}
            End If
            If rest = "" Then Return rows
            For Each relation As String In rest.Split("."c)
                rows = rows.SelectMany(Function(r) r.GetChildRows(relation)).ToList()
            Next
            Return rows
        End Function

        ''' <summary>The row of the innermost band whose member leads the path; rest is what follows it.</summary>
        Private Function EnclosingRow(ByVal path As String, ByRef rest As String) As DataRow
            For i As Integer = frames.Count - 1 To 0 Step -1
                Dim member As String = frames(i).Member
                If path = member Then
                    rest = ""
                    Return frames(i).Row
                ElseIf path.StartsWith(member & ".") Then
                    rest = path.Substring(member.Length + 1)
                    Return frames(i).Row
                End If
            Next
            Return Nothing
        End Function

        Private Shared Function Sorted(ByVal rows As List(Of DataRow), ByVal detail As DetailBand) As IEnumerable(Of DataRow)
            Dim result As IOrderedEnumerable(Of DataRow) = Nothing
            If detail Is Nothing OrElse rows.Count = 0 Then Return rows
            Dim order As IComparer(Of Object) = Comparer(Of Object).Create(AddressOf CompareValues)
            For Each field As GroupField In detail.SortFields
                Dim name As String = field.FieldName
                If Not rows(0).Table.Columns.Contains(name) Then Continue For
                Dim key As Func(Of DataRow, Object) = Function(r) r(name)
                Dim descending As Boolean = field.SortOrder = XRColumnSortOrder.Descending
                If result Is Nothing Then
                    result = If(descending, rows.OrderByDescending(key, order), rows.OrderBy(key, order))
                Else
                    result = If(descending, result.ThenByDescending(key, order), result.ThenBy(key, order))
                End If
            Next
            Return If(CType(result, IEnumerable(Of DataRow)), rows)
        End Function

        Private Shared Function CompareValues(ByVal x As Object, ByVal y As Object) As Integer
            If TypeOf x Is DBNull OrElse TypeOf y Is DBNull Then Return (TypeOf y Is DBNull).CompareTo(TypeOf x Is DBNull)
            Return Comparer.Default.Compare(x, y)
        End Function

        ''' <summary>
        ''' A bound value: from the current row of the innermost band whose member leads the path,
        ''' else from the first row of the table the path starts with. DBNull gives Nothing.
        ''' </summary>
        Private Function ValueOf(ByVal path As String) As Object
            Dim rest As String = Nothing
            Dim row As DataRow = EnclosingRow(path, rest)
            If row Is Nothing Then
                Dim dot As Integer = path.IndexOf("."c)
                If dot < 0 OrElse source Is Nothing Then Return Nothing
                Dim table As DataTable = source.Tables(path.Substring(0, dot))
                If table Is Nothing OrElse table.Rows.Count = 0 Then Return Nothing
                row = table.Rows(0)
                rest = path.Substring(dot + 1)
            End If
            Dim parts As String() = rest.Split("."c)
            For Each relation As String In parts.Take(parts.Length - 1)
                If row Is Nothing Then Return Nothing
                If row.Table.ChildRelations.Contains(relation) Then
                    row = row.GetChildRows(relation).FirstOrDefault()
                Else
                    row = row.GetParentRow(relation)
                End If
            Next
            Dim column As String = parts(parts.Length - 1)
            If row Is Nothing OrElse Not row.Table.Columns.Contains(column) OrElse row.IsNull(column) Then Return Nothing
            Return row(column)
        End Function

        Private Sub PrintBands(ByVal bands As IEnumerable(Of Band))
            For Each band As Band In bands
                PrintBand(band)
            Next
        End Sub

        Private Sub PrintBand(ByVal band As Band)
            band.OnBeforePrint()
            html.AppendFormat("<div class=""{0}"">", Encode(band.Name)).AppendLine()
            PrintControls(band.Controls)
            html.Append("</div>").AppendLine()
        End Sub

        Private Sub PrintControls(ByVal controls As IEnumerable(Of XRControl))
            For Each control As XRControl In controls
                PrintControl(control)
            Next
        End Sub

        ''' <summary>
        ''' Binds, raises BeforePrint, renders. What a handler sets stays on the control for the rows
        ''' after, as in DevExpress; only the bindings are applied again.
        ''' </summary>
        Private Sub PrintControl(ByVal control As XRControl)
            Dim picture As XRPictureBox = TryCast(control, XRPictureBox)
            For Each binding As XRBinding In control.DataBindings
                Dim value As Object = ValueOf(binding.DataMember)
                Select Case binding.PropertyName
                    Case "Text"
                        If value Is Nothing Then
                            control.Text = Nothing
                        ElseIf String.IsNullOrEmpty(binding.FormatString) Then
                            control.Text = value.ToString()
                        Else
                            control.Text = String.Format(binding.FormatString, value)
                        End If
                    Case "Tag"
                        control.Tag = value
                    Case "Image"
                        If TypeOf value Is Image Then picture.Image = CType(value, Image)
                End Select
            Next
            control.OnBeforePrint()
            Render(control)
        End Sub

        Private Sub Render(ByVal control As XRControl)
            Dim attributes As String = String.Format(" class=""{0}""", Encode(control.Name))
            If Not control.ForeColor.IsEmpty Then
                attributes &= String.Format(" style=""color:#{0:X2}{1:X2}{2:X2}""", control.ForeColor.R, control.ForeColor.G, control.ForeColor.B)
            End If
            If TypeOf control Is XRTable Then
                html.AppendFormat("<table{0}>", attributes).AppendLine()
                For Each row As XRTableRow In CType(control, XRTable).Rows
                    row.OnBeforePrint()
                    html.AppendFormat("<tr class=""{0}"">", Encode(row.Name))
                    For Each cell As XRTableCell In row.Cells
                        PrintControl(cell)
                    Next
                    html.Append("</tr>").AppendLine()
                Next
                html.Append("</table>").AppendLine()
            ElseIf TypeOf control Is XRTableCell Then
                html.AppendFormat("<td{0}>{1}", attributes, Encode(control.Text))
                PrintControls(control.Controls)
                html.Append("</td>")
            ElseIf TypeOf control Is XRLine Then
                html.AppendFormat("<hr{0}/>", attributes).AppendLine()
            ElseIf TypeOf control Is XRPictureBox AndAlso CType(control, XRPictureBox).Image IsNot Nothing Then
                Using stream As New MemoryStream()
                    CType(control, XRPictureBox).Image.Save(stream, Imaging.ImageFormat.Png)
                    html.AppendFormat("<img{0} src=""data:image/png;base64,{1}""/>", attributes, Convert.ToBase64String(stream.ToArray())).AppendLine()
                End Using
            ElseIf TypeOf control Is XRPageInfo Then
                Dim info As String = If(CType(control, XRPageInfo).PageInfo = PageInfo.DateTime, Date.Today.ToShortDateString(), "1")
                html.AppendFormat("<div{0}>{1}</div>", attributes, Encode(info)).AppendLine()
            ElseIf TypeOf control Is XRChart Then
                html.AppendFormat("<div{0}>", attributes).AppendLine()
                RenderChart(CType(control, XRChart))
                html.Append("</div>").AppendLine()
            Else
                html.AppendFormat("<div{0}>{1}</div>", attributes, Encode(control.Text)).AppendLine()
                PrintControls(control.Controls)
            End If
        End Sub

        ''' <summary>
        ''' Each series' name and points: one point per row of the data, with the argument and values
        ''' read from the series' data members; a row that lacks one of them gives no point.
        ''' </summary>
        Private Sub RenderChart(ByVal chart As XRChart)
            For Each series As Series In If(chart.SeriesSerializable, New Series() {})
                html.AppendFormat("<div class=""series"">{0}</div>", Encode(series.Name)).AppendLine()
                Dim members As New List(Of String) From {series.ArgumentDataMember}
                members.AddRange(If(series.ValueDataMembersSerializable, "").Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries))
                If String.IsNullOrEmpty(series.ArgumentDataMember) Then Continue For
                For Each row As DataRow In ChartRows(chart, series.ArgumentDataMember)
                    Dim values As List(Of Object) = members.Select(Function(m) row(m.Substring(m.LastIndexOf("."c) + 1))).ToList()
                    If values.Any(Function(v) TypeOf v Is DBNull) Then Continue For
                    chart.OnCustomDrawSeriesPoint(New CustomDrawSeriesPointEventArgs())
                    Dim shown As IEnumerable(Of String) = values.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToShortDateString(), v.ToString()))
                    html.AppendFormat("<div class=""point"">{0}: {1}</div>", Encode(shown.First()), Encode(String.Join(" - ", shown.Skip(1)))).AppendLine()
                Next
            Next
        End Sub

        ''' <summary>The rows of the table a member names in the chart's DataSource, else the report's rows.</summary>
        Private Function ChartRows(ByVal chart As XRChart, ByVal member As String) As IEnumerable(Of DataRow)
            Dim data As DataSet = TryCast(chart.DataSource, DataSet)
            If data Is Nothing Then
                Dim outer As New List(Of Frame)(frames)
                Dim outerSource As DataSet = source
                frames.Clear()
                source = TryCast(report.DataSource, DataSet)
                Dim rows As List(Of DataRow) = RowsOf(report)
                frames.AddRange(outer)
                source = outerSource
                Return If(rows, New List(Of DataRow)())
            End If
            Dim dot As Integer = member.LastIndexOf("."c)
            Dim table As DataTable = If(dot < 0, Nothing, data.Tables(member.Substring(0, dot)))
            Return If(table Is Nothing, New List(Of DataRow)(), table.Rows.Cast(Of DataRow)())
        End Function

        Private Shared Function Encode(ByVal text As String) As String
            Return WebUtility.HtmlEncode(If(text, ""))
        End Function

    End Class

End Namespace

' Declares the public class AUAnalysisChapters with an empty body, so this declaration adds no
' fields, methods or behavior.
Imports DevExpress.XtraReports.UI
Public Class AUAnalysisChapters

End Class

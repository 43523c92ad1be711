' A plain stand-in for Crystal Reports' report viewer, a report renderer that isn't to be had here.
' It renders no report: when it is refreshed it shows the report source and the selection formula
' that it was given.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Label

        Public Property ActiveViewIndex As Integer
        Public Property ReportSource As Object
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Overrides Sub Refresh()
            Text = ReportSource & vbCrLf & SelectionFormula
            MyBase.Refresh()
        End Sub
    End Class

End Namespace

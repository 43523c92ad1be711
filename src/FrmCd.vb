''' <summary>
''' Loads a Crystal report on button click, filtering tblprocess rows by rasid against the checkbox
''' state.
''' </summary>
Public Class FrmCd

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CrystalReportViewer1.ReportSource = "CrystalReport3.rpt"
        ' Concatenating the Boolean writes the text True or False into the formula.
        CrystalReportViewer1.SelectionFormula = "{tblprocess.rasid}= " & CheckBox1.Checked
        CrystalReportViewer1.Refresh()
    End Sub
End Class

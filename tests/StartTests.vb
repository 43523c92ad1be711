Public Class StartTests
    Inherits FormTest

    <Fact>
    Sub EachEntryOfTheMainWindowOpensItsForm()
        Dim main = Open(Of FrmMain)()
        For Each entry In {main.BtnPerson, main.BtnFilm, main.BtnSeller, main.BtnGrov, main.BtnProcess, main.BtnProcessreciv, main.BtnCd}
            Answer(AddressOf entry.PerformClick)
        Next
        Assert.Equal({"FrmPerson", "FrmFilm", "FrmSeller", "FrmGrov", "FrmProcess", "FrmProcessreciv", "FrmCd"}, Shown)
    End Sub

    <Fact>
    Sub WithoutTheDatabaseASaveIsRefusedAndNoDatabaseIsMade()
        Dim form = Open(Of FrmGrov)()
        IO.File.Delete("cdcloob.mdb")
        form.TxtCode.Text = "1"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.StartsWith("مشخصات را کامل وارد کنید " & vbCrLf, Shown.Single())
        Assert.False(IO.File.Exists("cdcloob.mdb"))
    End Sub

    <Fact>
    Sub TheReportSelectsByTheReceiptBox()
        Dim report = Open(Of FrmCd)()
        report.CheckBox1.Checked = True
        report.Button1.PerformClick()
        Assert.Equal("{tblprocess.rasid}= True", report.CrystalReportViewer1.SelectionFormula)
        report.CheckBox1.Checked = False
        report.Button1.PerformClick()
        Assert.Equal("{tblprocess.rasid}= False", report.CrystalReportViewer1.SelectionFormula)
    End Sub

End Class

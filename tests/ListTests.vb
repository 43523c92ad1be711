Public Class ListTests
    Inherits FormTest

    Private Shared ReadOnly People As String() = {"1|Ali|Rezai|555|Tehran", "2|Sara|Karimi|123|Shiraz"}

    Private Function OpenPeople() As FrmPerson
        Exec("INSERT INTO TBLperson VALUES (1, 'Ali', 'Rezai', '555', 'Tehran'), (2, 'Sara', 'Karimi', '123', 'Shiraz')")
        Return Open(Of FrmPerson)()
    End Function

    <Fact>
    Sub TheCustomersAreListedOnEachTab()
        Dim form = OpenPeople()
        Assert.Equal(People, Listed(form.DataGridView1))
        form.TabControl1.SelectedTab = form.TabPage2
        Assert.Equal(People, Listed(form.DataGridView2))
        form.TabControl1.SelectedTab = form.TabPage3
        Assert.Equal(People, Listed(form.DataGridView3))
        form.TabControl1.SelectedTab = form.TabPage1
        Assert.Equal(People, Listed(form.DataGridView1))
    End Sub

    <Fact>
    Sub TheEditTabFiltersByNameAndFamily()
        Dim form = OpenPeople()
        form.TabControl1.SelectedTab = form.TabPage2
        form.TxtNamev.Text = "S"
        Assert.Equal({People(1)}, Listed(form.DataGridView2))
        form.TxtNamev.Text = ""
        form.TxtFamv.Text = "R"
        Assert.Equal({People(0)}, Listed(form.DataGridView2))
    End Sub

    <Fact>
    Sub TheDeleteTabFiltersByNameAndFamily()
        Dim form = OpenPeople()
        form.TabControl1.SelectedTab = form.TabPage3
        form.TxtNamed.Text = "A"
        Assert.Equal({People(0)}, Listed(form.DataGridView3))
        form.TxtNamed.Text = ""
        form.TxtFamd.Text = "K"
        Assert.Equal({People(1)}, Listed(form.DataGridView3))
    End Sub

    <Fact>
    Sub TheFilmsAreListedOnEachTab()
        Exec("INSERT INTO TBLfilme VALUES (3, 'Leila', 'Mehrjui', 'Hatami', 4)")
        Dim form = Open(Of FrmFilm)()
        Assert.Equal({"3|Leila|Mehrjui|Hatami|4"}, Listed(form.DataGridView1))
        form.TabControl1.SelectedTab = form.TabPage2
        Assert.Equal({"3|Leila|Mehrjui|Hatami|4"}, Listed(form.DataGridView2))
        form.TabControl1.SelectedTab = form.TabPage3
        Assert.Equal({"3|Leila|Mehrjui|Hatami|4"}, Listed(form.DataGridView3))
    End Sub

    <Fact>
    Sub TheSellersAreListedOnEachTab()
        Exec("INSERT INTO TBLseller VALUES (5, 'Reza', 'Ahmadi')")
        Dim form = Open(Of FrmSeller)()
        Assert.Equal({"5|Reza|Ahmadi"}, Listed(form.DataGridView1))
        form.TabControl1.SelectedTab = form.TabPage2
        Assert.Equal({"5|Reza|Ahmadi"}, Listed(form.DataGridView4))
        form.TabControl1.SelectedTab = form.TabPage3
        Assert.Equal({"5|Reza|Ahmadi"}, Listed(form.DataGridView5))
    End Sub

    <Fact>
    Sub TheDepositItemsAreListedOnEachTab()
        Exec("INSERT INTO TblGrov VALUES (9, 'Passport')")
        Dim form = Open(Of FrmGrov)()
        Assert.Equal({"9|Passport"}, Listed(form.DataGridView1))
        form.TabControl1.SelectedTab = form.TabPage2
        Assert.Equal({"9|Passport"}, Listed(form.DataGridView2))
        form.TabControl1.SelectedTab = form.TabPage3
        Assert.Equal({"9|Passport"}, Listed(form.DataGridView3))
    End Sub

    <Fact>
    Sub TheRentalsAreListedAndFilteredByCustomerName()
        Exec("INSERT INTO TblProcess (fcode, fname, pcode, pname, pay, rasid, daterasiv, gname) VALUES " &
             "(3, 'Leila', 1, 'Ali Rezai', '50', 1, '1403/02/10', 'Passport'), (3, 'Leila', 2, 'Sara Karimi', '60', 0, '1403/02/11', 'Card')")
        Dim form = Open(Of FrmProcessreciv)()
        Dim shown = form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Take(9).Select(Function(c) c.Name).ToList()
        Assert.Equal({"id", "fcode", "fname", "pcode", "pname", "DateRasiv", "rasid", "pay", "gname"}, shown)
        Assert.Equal({"1|3|Leila|1|Ali Rezai|1403/02/10|True|50|Passport", "2|3|Leila|2|Sara Karimi|1403/02/11|False|60|Card"},
                     Listed(form.DataGridView1).Select(Function(r) String.Join("|", r.Split("|"c).Take(9))))
        form.TxtNamep.Text = "S"
        Assert.Equal({"Sara Karimi"}, Listed(form.DataGridView1).Select(Function(r) r.Split("|"c)(4)))
    End Sub

End Class

''' <summary>
''' Checks that each list form shows its table's rows in every tab's grid, and that the filter boxes
''' narrow those rows. Rows are stored before each form opens. Listed turns a grid into the same
''' pipe-joined strings that the expected arrays hold, leaving out the new-entry row.
''' </summary>
Public Class ListTests
    Inherits FormTest

    ''' <summary>
    ''' The two customers differ in the first letters of both name and family, so each one-letter
    ''' filter below leaves exactly one of them.
    ''' </summary>
    Private Shared ReadOnly People As String() = {"1|Ali|Rezai|555|Tehran", "2|Sara|Karimi|123|Shiraz"}

    Private Function OpenPeople() As FrmPerson
        Exec("INSERT INTO TBLperson VALUES (1, 'Ali', 'Rezai', '555', 'Tehran'), (2, 'Sara', 'Karimi', '123', 'Shiraz')")
        Return Open(Of FrmPerson)()
    End Function

    <Fact>
    Sub TheCustomersAreListedOnEachTab()
        Dim form = OpenPeople()
        ' Each grid is checked once its own tab is selected.
        AssertEachTabLists(form.TabControl1, People, form.DataGridView1, form.DataGridView2, form.DataGridView3)
        ' Going back to the first tab must still list both rows after the other tabs have loaded
        ' theirs.
        form.TabControl1.SelectedTab = form.TabPage1
        Assert.Equal(People, Listed(form.DataGridView1))
    End Sub

    <Fact>
    Sub TheEditTabFiltersByNameAndFamily()
        Dim form = OpenPeople()
        form.TabControl1.SelectedTab = form.TabPage2
        form.TxtNamev.Text = "S"
        Assert.Equal({People(1)}, Listed(form.DataGridView2))
        ' The name filter is cleared before the family filter is set, so each assert tests one
        ' filter alone.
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

    ''' <summary>Enters each tab in turn and checks that its grid lists the rows.</summary>
    Private Shared Sub AssertEachTabLists(ByVal tabs As TabControl, ByVal expected As String(), ParamArray grids As DataGridView())
        ' Tab i is taken to hold grids(i), so the grids must be passed in tab order.
        For i = 0 To grids.Length - 1
            tabs.SelectedIndex = i
            Assert.Equal(expected, Listed(grids(i)))
        Next
    End Sub

    <Fact>
    Sub TheFilmsAreListedOnEachTab()
        Exec("INSERT INTO TBLfilme VALUES (3, 'Leila', 'Mehrjui', 'Hatami', 4)")
        Dim form = Open(Of FrmFilm)()
        AssertEachTabLists(form.TabControl1, {"3|Leila|Mehrjui|Hatami|4"}, form.DataGridView1, form.DataGridView2, form.DataGridView3)
    End Sub

    <Fact>
    Sub TheSellersAreListedOnEachTab()
        Exec("INSERT INTO TBLseller VALUES (5, 'Reza', 'Ahmadi')")
        Dim form = Open(Of FrmSeller)()
        ' The seller form's edit and delete grids are DataGridView4 and 5, not 2 and 3.
        AssertEachTabLists(form.TabControl1, {"5|Reza|Ahmadi"}, form.DataGridView1, form.DataGridView4, form.DataGridView5)
    End Sub

    <Fact>
    Sub TheDepositItemsAreListedOnEachTab()
        Exec("INSERT INTO TblGrov VALUES (9, 'Passport')")
        Dim form = Open(Of FrmGrov)()
        AssertEachTabLists(form.TabControl1, {"9|Passport"}, form.DataGridView1, form.DataGridView2, form.DataGridView3)
    End Sub

    <Fact>
    Sub TheRentalsAreListedAndFilteredByCustomerName()
        ' Two rentals of film 3, one with rasid 1 and one with 0, so the grid shows True and
        ' False.
        Exec("INSERT INTO TblProcess (fcode, fname, pcode, pname, pay, rasid, daterasiv, gname) VALUES " &
             "(3, 'Leila', 1, 'Ali Rezai', '50', 1, '1403/02/10', 'Passport'), (3, 'Leila', 2, 'Sara Karimi', '60', 0, '1403/02/11', 'Card')")
        Dim form = Open(Of FrmProcessreciv)()
        ' Only the first nine columns are checked, and their order is the grid's own: DateRasiv
        ' comes before rasid and pay, unlike the insert.
        Dim shown = form.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Take(9).Select(Function(c) c.Name).ToList()
        Assert.Equal({"id", "fcode", "fname", "pcode", "pname", "DateRasiv", "rasid", "pay", "gname"}, shown)
        ' Each listed row is cut to its first nine cells so it lines up with the nine names; ids 1
        ' and 2 are expected in insert order.
        Assert.Equal({"1|3|Leila|1|Ali Rezai|1403/02/10|True|50|Passport", "2|3|Leila|2|Sara Karimi|1403/02/11|False|60|Card"},
                     Listed(form.DataGridView1).Select(Function(r) String.Join("|", r.Split("|"c).Take(9))))
        form.TxtNamep.Text = "S"
        ' Cell 4 is pname, and filter S keeps only the second rental's customer.
        Assert.Equal({"Sara Karimi"}, Listed(form.DataGridView1).Select(Function(r) r.Split("|"c)(4)))
    End Sub

End Class

''' <summary>
''' Covers the rental form FrmProcess and the return form FrmProcessreciv. AddAll stores one
''' customer, film, seller and item, with film 3's stock at 2. Stock reads that count back, so each
''' test can watch how entering a count, saving, returning or deleting moves it. OpenReturns adds
''' one stored rental before opening the return form.
''' </summary>
Public Class ProcessTests
    Inherits FormTest

    Private Const Edited As String = "اطلاعات ویرایش  شد"

    Private Sub AddAll()
        Exec("INSERT INTO TBLperson VALUES (1, 'Ali', 'Rezai', '555', 'Tehran');" &
             "INSERT INTO TBLfilme VALUES (3, 'Leila', 'Mehrjui', 'Hatami', 2);" &
             "INSERT INTO TBLseller VALUES (5, 'Reza', 'Ahmadi');" &
             "INSERT INTO TblGrov VALUES (9, 'Passport')")
    End Sub

    ''' <summary>
    ''' Single fails the test unless exactly one film 3 exists; the count comes back as text.
    ''' </summary>
    Private Function Stock() As String
        Return Rows("SELECT fcount FROM TBLfilme WHERE fcode = 3").Single()
    End Function

    <Fact>
    Sub ThePickersListTheCodesAndShowTheirNames()
        AddAll()
        Dim form = Open(Of FrmProcess)()
        ' Each picker holds the one code that AddAll stored, and selecting it fills the matching
        ' name box.
        For Each picker In {form.CmbPerson, form.CmbFilme, form.CmbSeller, form.CmbGrove}
            Assert.Equal(1, picker.Items.Count)
            picker.SelectedIndex = 0
        Next
        Assert.Equal({"1", "3", "5", "9"}, {form.CmbPerson.Text, form.CmbFilme.Text, form.CmbSeller.Text, form.CmbGrove.Text})
        ' Txtm shows film 3's stock of 2. The customer and seller boxes join first name and family
        ' with a space.
        Assert.Equal({"Ali Rezai", "Leila", "2", "Reza Ahmadi", "Passport"},
                     {form.Txtperson.Text, form.TxtFilme.Text, form.Txtm.Text, form.TxtSeller.Text, form.TxtGrove.Text})
    End Sub

    <Fact>
    Sub TheCountLowersTheStockOnceAndWarnsWhenNoneIsLeft()
        AddAll()
        Dim form = Open(Of FrmProcess)()
        form.CmbFilme.SelectedIndex = 0
        ' Setting the count to 1 takes it from the stock at once, 2 becoming 1 in the table and in
        ' Txtm, with an edit message.
        Answer(Sub() form.TxtCount.Text = "1")
        Assert.Equal("1", form.Txtm.Text)
        Assert.Equal("1", Stock())
        Assert.NotEqual(Color.Red, form.Txtm.ForeColor)
        ' Appending 2 makes the count 12, and the stock becomes 2 minus 12, that is -10, not 1
        ' minus 12. The earlier 1 is given back before the new count is taken, and a stock below
        ' zero brings the warning and red text.
        Answer(Sub() form.TxtCount.AppendText("2"))
        Assert.Equal("-10", Stock())
        Assert.Equal(Color.Red, form.Txtm.ForeColor)
        ' Clearing the count returns the whole 12, restoring the stock to 2.
        Answer(Sub() form.TxtCount.Text = "")
        Assert.Equal("2", Stock())
        Assert.Equal({Edited, Edited, "فیلم با این کد موجودی ندارد", Edited}, Shown)
    End Sub

    <Fact>
    Sub SavingStoresTheRental()
        AddAll()
        Dim form = Open(Of FrmProcess)()
        For Each picker In {form.CmbPerson, form.CmbFilme, form.CmbSeller, form.CmbGrove}
            picker.SelectedIndex = 0
        Next
        ' The count of 1 lowers the stock to 1 before the save.
        Answer(Sub() form.TxtCount.Text = "1")
        form.TxtPay.Text = "50"
        form.CheckBox1.Checked = True
        ' TextBox1 to 3 and TextBox6 to 4 make two dates joined by slashes exactly as typed, with
        ' no padding: 1403/2/1 and 1403/02/10.
        form.TextBox1.Text = "1403"
        form.TextBox2.Text = "2"
        form.TextBox3.Text = "1"
        form.TextBox6.Text = "1403"
        form.TextBox5.Text = "02"
        form.TextBox4.Text = "10"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal("اطلاعات ثبت شد", Shown.Last())
        ' The row holds each picker's code and name, count 1, pay 50, the checkbox as True, and
        ' the two dates.
        Assert.Equal({"1|3|Leila|1|Ali Rezai|5|Reza Ahmadi|1|50|9|Passport|True|1403/2/1|1403/02/10"}, Rows("SELECT * FROM TblProcess"))
        ' Once the rental is saved, clearing the count no longer gives it back: the stock stays at
        ' 1.
        Answer(Sub() form.TxtCount.Text = "")
        Assert.Equal("1", Stock())
    End Sub

    Private Function OpenReturns() As FrmProcessreciv
        AddAll()
        ' One rental of film 3 with count 1 and rasid 1, so its id is 1.
        Exec("INSERT INTO TblProcess (fcode, fname, pcode, pname, fcount, pay, gname, rasid, daterasiv) " &
             "VALUES (3, 'Leila', 1, 'Ali Rezai', 1, '50', 'Passport', 1, '1403/02/10')")
        Return Open(Of FrmProcessreciv)()
    End Function

    <Fact>
    Sub ARentalFoundByIdFillsTheBoxes()
        Dim form = OpenReturns()
        ' The reply 1 finds rental 1. The boxes fill from it, txtm shows film 3's stock of 2, and
        ' the checkbox follows rasid 1.
        Answer(AddressOf form.Button2.PerformClick, "1")
        Assert.Equal({"کد  را وارد کنید "}, Shown)
        Assert.Equal({"1", "3", "Leila", "Ali Rezai", "Passport", "50", "1", "2"},
                     {form.txtid.Text, form.Txtcode.Text, form.TxtNamef.Text, form.TxtNamep.Text, form.TxtGrove.Text, form.TxtPay.Text, form.Txtcount.Text, form.txtm.Text})
        Assert.Equal({"1403", "02", "10"}, {form.TextBox6.Text, form.TextBox5.Text, form.TextBox4.Text})
        Assert.True(form.CheckBox1.Checked)
        ' Rental 2 holds only a film code, so its text boxes come back empty and its checkbox
        ' unchecked, while txtm still shows film 3's stock.
        Exec("INSERT INTO TblProcess (fcode) VALUES (3)")
        Answer(AddressOf form.Button2.PerformClick, "2")
        Assert.Equal({"2", "", "", "2"}, {form.txtid.Text, form.TxtNamef.Text, form.TextBox6.Text, form.txtm.Text})
        Assert.False(form.CheckBox1.Checked)
        ' Id 3 is not stored, so the boxes are cleared and the not-found message shows.
        Answer(AddressOf form.Button2.PerformClick, "3")
        Assert.Equal("رکورد مورد نظر یافت نشد ", Shown.Last())
        Assert.Equal("", form.TxtNamef.Text)
    End Sub

    <Fact>
    Sub ReturningAFilmRaisesItsStockAndStoresTheRental()
        Dim form = OpenReturns()
        ' Before any rental has been found, Button1 must not report an edit.
        Answer(AddressOf form.Button1.PerformClick)
        Assert.NotEqual(Edited, Shown.Last())
        Exec("INSERT INTO TblProcess (fcode, pname, pay) VALUES (3, 'Sara Karimi', '60')")
        Answer(AddressOf form.Button2.PerformClick, "1")
        form.TxtPay.Text = "70"
        ' Returning rental 1 with pay 70 adds its count of 1 to the stock, 2 becoming 3. It
        ' updates only that row, so rental 2 keeps pay 60 and no date.
        Answer(AddressOf form.Button1.PerformClick)
        Assert.Equal(Edited, Shown.Last())
        Assert.Equal("3", Stock())
        Assert.Equal({"1|Ali Rezai|70|1403/02/10", "2|Sara Karimi|60|"}, Rows("SELECT id, pname, pay, daterasiv FROM TblProcess"))
    End Sub

    <Fact>
    Sub ARentalIsDeletedAfterYesOnly()
        Dim form = OpenReturns()
        Answer(AddressOf form.Button2.PerformClick, "1")
        ' No to the confirmation keeps rental 1; Yes then deletes it.
        Answer(AddressOf form.Button4.PerformClick, "No")
        Assert.Single(Rows("SELECT * FROM TblProcess"))
        Answer(AddressOf form.Button4.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT * FROM TblProcess"))
        Assert.Equal("OK DELETE", Shown.Last())
    End Sub

End Class

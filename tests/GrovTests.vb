''' <summary>
''' Drives FrmGrov the same way as the film tests, with OpenItems storing item 9 before the form
''' opens. Each test works one tab, then compares the dialogs in Shown with the TblGrov rows.
''' </summary>
Public Class GrovTests
    Inherits FormTest

    ''' <summary>
    ''' This is the same prompt text that the customer and seller searches use, so Shown does not
    ''' tell these forms apart by it.
    ''' </summary>
    Private Const Prompt As String = "کد مشتری را وارد کنید "

    Private Function OpenItems() As FrmGrov
        Exec("INSERT INTO TblGrov VALUES (9, 'Passport')")
        Return Open(Of FrmGrov)()
    End Function

    <Fact>
    Sub AddingADepositItemStoresIt()
        Dim form = OpenItems()
        form.TxtCode.Text = "10"
        ' Enter on a new code moves focus to the name box, checked next.
        PressEnter(form.TxtCode)
        Assert.Same(form.TxtName, form.ActiveControl)
        form.TxtName.Text = "Card"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal({"اطلاعات ثبت شد"}, Shown)
        Assert.Equal({"9|Passport", "10|Card"}, Rows("SELECT * FROM TblGrov"))
    End Sub

    <Fact>
    Sub ARepeatedOrNonNumericCodeIsRefused()
        Dim form = OpenItems()
        form.TxtCode.Text = "9"
        ' Enter on the stored code 9 opens the repeat message, which Answer closes.
        Answer(Sub() PressEnter(form.TxtCode))
        ' Both saves, first with the repeated 9 and then with the non-numeric x, must be refused
        ' with the incomplete-details message.
        Answer(AddressOf form.BtnOk.PerformClick)
        form.TxtCode.Text = "x"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal("کد گرو تکراری می باشد", Shown(0))
        Assert.All(Shown.Skip(1), Sub(m) Assert.StartsWith("مشخصات را کامل وارد کنید " & vbCrLf, m))
        Assert.Equal({"9|Passport"}, Rows("SELECT * FROM TblGrov"))
    End Sub

    <Fact>
    Sub ADepositItemFoundByCodeIsEditedCodeAndAll()
        Dim form = OpenItems()
        form.TabControl1.SelectedTab = form.TabPage2
        ' The reply 9 fills the edit tab's boxes from the stored item.
        Answer(AddressOf form.BtnSerch.PerformClick, "9")
        Assert.Equal("Passport", form.TxtNameE.Text)
        ' Both code and name change, so the single row afterwards is 8 with the new name.
        form.TxtCodeE.Text = "8"
        form.TxtNameE.Text = "ID card"
        Answer(AddressOf form.BtnOkE.PerformClick)
        Assert.Equal({Prompt, "اطلاعات ویرایش  شد"}, Shown)
        Assert.Equal({"8|ID card"}, Rows("SELECT * FROM TblGrov"))
    End Sub

    <Fact>
    Sub AnUnknownCodeIsNotFoundAGridClickFillsTheBoxesAndEmptyFieldsShowEmpty()
        Dim form = OpenItems()
        form.TabControl1.SelectedTab = form.TabPage2
        ' Code 1 is not stored, so the code box stays empty after the not-found message.
        Answer(AddressOf form.BtnSerch.PerformClick, "1")
        Assert.Equal({Prompt, "رکورد مورد نظر یافت نشد "}, Shown)
        Assert.Equal("", form.TxtCodeE.Text)
        ClickCell(form.DataGridView2, 0)
        ' The click on the new-entry row runs inside Answer; the name box keeps what the row 0
        ' click put there.
        Answer(Sub() ClickCell(form.DataGridView2, form.DataGridView2.NewRowIndex))
        Assert.Equal("Passport", form.TxtNameE.Text)
        ' The name column of this row is null, and the search must show it as empty text.
        Exec("INSERT INTO TblGrov (gcode) VALUES (1)")
        Answer(AddressOf form.BtnSerch.PerformClick, "1")
        Assert.Equal({"1", ""}, {form.TxtCodeE.Text, form.TxtNameE.Text})
    End Sub

    <Fact>
    Sub ADepositItemIsDeletedAfterYesOnly()
        Dim form = OpenItems()
        form.TabControl1.SelectedTab = form.TabPage3
        ClickCell(form.DataGridView3, 0)
        Answer(Sub() ClickCell(form.DataGridView3, form.DataGridView3.NewRowIndex))
        Assert.Equal("Passport", form.TxtNameD.Text)
        ' On this form the delete button is BtnOkD, not BtnDel; No keeps the row.
        Answer(AddressOf form.BtnOkD.PerformClick, "No")
        Assert.Single(Rows("SELECT * FROM TblGrov"))
        ' Clearing the code first shows that the search refills it with 9 before Yes deletes.
        form.TxtCodeD.Text = ""
        Answer(AddressOf form.BtnSerchD.PerformClick, "9")
        Assert.Equal("9", form.TxtCodeD.Text)
        Answer(AddressOf form.BtnOkD.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT * FROM TblGrov"))
        Assert.Equal("OK DELETE", Shown.Last())
    End Sub

End Class

''' <summary>
''' Drives FrmPerson through add, repeated code, edit, not-found and delete, checking Shown and
''' TBLperson after each step. AddAli stores customer 1 only in the tests that need one, so the add
''' test starts from an empty table.
''' </summary>
Public Class PersonTests
    Inherits FormTest

    Private Const Saved As String = "اطلاعات ثبت شد"
    Private Const NotFound As String = "رکورد مورد نظر یافت نشد "

    Private Sub AddAli()
        Exec("INSERT INTO TBLperson VALUES (1, 'Ali', 'Rezai', '555', 'Tehran')")
    End Sub

    <Fact>
    Sub AddingACustomerStoresIt()
        Dim form = Open(Of FrmPerson)()
        form.TxtCode.Text = "7"
        ' Enter on the new code 7 moves focus to the name box.
        PressEnter(form.TxtCode)
        Assert.Same(form.TxtName, form.ActiveControl)
        form.TxtName.Text = "Sara"
        form.TxtFam.Text = "Karimi"
        form.TxtTel.Text = "123"
        form.TxtAdress.Text = "Shiraz"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal({Saved}, Shown)
        Assert.Equal({"7|Sara|Karimi|123|Shiraz"}, Rows("SELECT * FROM TBLperson"))
        ' A successful save leaves the code box empty for the next entry.
        Assert.Equal("", form.TxtCode.Text)
    End Sub

    <Fact>
    Sub ARepeatedCodeIsShownAndNotAdded()
        AddAli()
        Dim form = Open(Of FrmPerson)()
        form.TxtCode.Text = "1"
        ' Enter on the stored code 1 opens the repeat message, which Answer closes.
        Answer(Sub() PressEnter(form.TxtCode))
        form.TxtName.Text = "Sara"
        ' Saving with the repeated code and only a name is refused with the incomplete message,
        ' and customer 1 is unchanged.
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal("کد مشتری تکراری می باشد", Shown(0))
        Assert.StartsWith("مشخصات مشتری را کامل وارد کنید " & vbCrLf, Shown(1))
        Assert.Equal({"1|Ali|Rezai|555|Tehran"}, Rows("SELECT * FROM TBLperson"))
    End Sub

    <Fact>
    Sub ACustomerFoundByCodeIsEditedCodeAndAll()
        AddAli()
        Dim form = Open(Of FrmPerson)()
        form.TabControl1.SelectedTab = form.TabPage2
        Answer(AddressOf form.BtnSerch.PerformClick, "1")
        ' The click on the new-entry row must not clear what the search filled in, since the
        ' family box is checked after it.
        Answer(Sub() ClickCell(form.DataGridView2, form.DataGridView2.NewRowIndex))
        Assert.Equal("Rezai", form.TxtFamv.Text)
        ' Code and phone both change; the stored row becomes code 2 with phone 999 and keeps the
        ' rest.
        form.TxtCodev.Text = "2"
        form.TxtTelv.Text = "999"
        Answer(AddressOf form.BtnOkv.PerformClick)
        Assert.Equal({"کد مشتری را وارد کنید ", "اطلاعات ویرایش  شد"}, Shown)
        Assert.Equal({"2|Ali|Rezai|999|Tehran"}, Rows("SELECT * FROM TBLperson"))
    End Sub

    <Fact>
    Sub AnUnknownCodeIsNotFoundAndEmptyFieldsShowEmpty()
        AddAli()
        Dim form = Open(Of FrmPerson)()
        form.TabControl1.SelectedTab = form.TabPage2
        Answer(AddressOf form.BtnSerch.PerformClick, "2")
        Assert.Equal({"کد مشتری را وارد کنید ", NotFound}, Shown)
        Assert.Equal("", form.TxtNamev.Text)
        ' A customer stored with only a code has null fields, which the search must show as empty
        ' boxes.
        Exec("INSERT INTO TBLperson (pcode) VALUES (2)")
        Answer(AddressOf form.BtnSerch.PerformClick, "2")
        Assert.Equal({"2", ""}, {form.TxtCodev.Text, form.TxtAdressv.Text})
    End Sub

    <Fact>
    Sub ACustomerIsDeletedAfterYesOnly()
        AddAli()
        Dim form = Open(Of FrmPerson)()
        form.TabControl1.SelectedTab = form.TabPage3
        ' The delete tab's search button is BtnSearch, spelled unlike the edit tab's BtnSerch.
        Answer(AddressOf form.BtnSearch.PerformClick, "1")
        Assert.Equal("Ali", form.TxtNamed.Text)
        Answer(AddressOf form.BtnDel.PerformClick, "No")
        Assert.Single(Rows("SELECT * FROM TBLperson"))
        Answer(AddressOf form.BtnDel.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT * FROM TBLperson"))
        Assert.Equal("OK DELETE", Shown.Last())
    End Sub

End Class

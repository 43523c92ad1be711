''' <summary>
''' Drives FrmSeller through add, repeated code, edit, not-found and delete like the other entity
''' tests, with OpenSellers storing seller 5 first. Its edit and delete grids are DataGridView4 and
''' 5, and its delete tab has a code box of its own that answers Enter.
''' </summary>
Public Class SellerTests
    Inherits FormTest

    Private Const Seller As String = "5|Reza|Ahmadi"
    ''' <summary>
    ''' The seller search shows this same prompt text as the customer search.
    ''' </summary>
    Private Const Prompt As String = "کد مشتری را وارد کنید "

    Private Function OpenSellers() As FrmSeller
        Exec("INSERT INTO TBLseller VALUES (5, 'Reza', 'Ahmadi')")
        Return Open(Of FrmSeller)()
    End Function

    <Fact>
    Sub AddingASellerStoresIt()
        Dim form = OpenSellers()
        form.TxtCode.Text = "6"
        ' Enter on the new code 6 moves focus to the name box.
        PressEnter(form.TxtCode)
        Assert.Same(form.TxtName, form.ActiveControl)
        form.TxtName.Text = "Mina"
        form.TxtFam.Text = "Sadeghi"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal({"اطلاعات ثبت شد"}, Shown)
        Assert.Equal({Seller, "6|Mina|Sadeghi"}, Rows("SELECT * FROM TBLseller"))
    End Sub

    <Fact>
    Sub ARepeatedOrNonNumericCodeIsRefused()
        Dim form = OpenSellers()
        form.TxtCode.Text = "5"
        ' Enter on the stored code 5 opens the repeat message, which Answer closes.
        Answer(Sub() PressEnter(form.TxtCode))
        ' Saving with the repeated 5, and then with the non-numeric x, must both be refused and
        ' leave only seller 5.
        Answer(AddressOf form.BtnOk.PerformClick)
        form.TxtCode.Text = "x"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal("کد فروشنده تکراری می باشد", Shown(0))
        Assert.All(Shown.Skip(1), Sub(m) Assert.StartsWith("مشخصات را کامل وارد کنید " & vbCrLf, m))
        Assert.Equal({Seller}, Rows("SELECT * FROM TBLseller"))
    End Sub

    <Fact>
    Sub ASellerFoundByCodeIsEditedCodeAndAll()
        Dim form = OpenSellers()
        form.TabControl1.SelectedTab = form.TabPage2
        ' The reply 5 fills the edit boxes from seller 5.
        Answer(AddressOf form.BtnSerchv.PerformClick, "5")
        Assert.Equal("Reza", form.TxtNamev.Text)
        ' Code and family both change, so the single row afterwards is seller 6.
        form.TxtCodev.Text = "6"
        form.TxtFamv.Text = "Ahmadian"
        Answer(AddressOf form.BtnOkv.PerformClick)
        Assert.Equal({Prompt, "اطلاعات ویرایش  شد"}, Shown)
        Assert.Equal({"6|Reza|Ahmadian"}, Rows("SELECT * FROM TBLseller"))
    End Sub

    <Fact>
    Sub AnUnknownCodeIsNotFoundAGridClickFillsTheBoxesAndEmptyFieldsShowEmpty()
        Dim form = OpenSellers()
        form.TabControl1.SelectedTab = form.TabPage2
        ' Code 7 is not stored, so the code box stays empty after the not-found message.
        Answer(AddressOf form.BtnSerchv.PerformClick, "7")
        Assert.Equal({Prompt, "رکورد مورد نظر یافت نشد "}, Shown)
        Assert.Equal("", form.TxtCodev.Text)
        ClickCell(form.DataGridView4, 0)
        ' The click on the new-entry row runs inside Answer; the family box keeps what the row 0
        ' click filled in.
        Answer(Sub() ClickCell(form.DataGridView4, form.DataGridView4.NewRowIndex))
        Assert.Equal("Ahmadi", form.TxtFamv.Text)
        ' Seller 7 has null name and family, which the search must show as empty text.
        Exec("INSERT INTO TBLseller (scode) VALUES (7)")
        Answer(AddressOf form.BtnSerchv.PerformClick, "7")
        Assert.Equal({"7", ""}, {form.TxtCodev.Text, form.TxtFamv.Text})
    End Sub

    <Fact>
    Sub ASellerIsDeletedAfterYesOnly()
        Dim form = OpenSellers()
        form.TabControl1.SelectedTab = form.TabPage3
        ClickCell(form.DataGridView5, 0)
        Answer(Sub() ClickCell(form.DataGridView5, form.DataGridView5.NewRowIndex))
        Assert.Equal("Reza", form.TxtNamed.Text)
        ' No to the confirmation keeps seller 5 in the table.
        Answer(AddressOf form.BtnDel.PerformClick, "No")
        Assert.Equal({Seller}, Rows("SELECT * FROM TBLseller"))
        ' On the delete tab the search button is BtnSerch, while the edit tab's is BtnSerchv.
        Answer(AddressOf form.BtnSerch.PerformClick, "5")
        ' Enter in the delete tab's code box moves focus to its name box before the Yes delete.
        PressEnter(form.TxtCoded)
        Assert.Same(form.TxtNamed, form.ActiveControl)
        Answer(AddressOf form.BtnDel.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT * FROM TBLseller"))
        Assert.Equal("OK DELETE", Shown.Last())
    End Sub

End Class

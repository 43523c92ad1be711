''' <summary>
''' Drives FrmFilm through its add, edit and delete tabs, then checks both the dialogs recorded in
''' Shown and the TBLfilme rows that result. OpenFilms stores film 3 before the form opens, so every
''' tab starts with that film already loaded.
''' </summary>
Public Class FilmTests
    Inherits FormTest

    ''' <summary>
    ''' The seeded film as Rows joins it: code, name, director, actor and count, in the order the
    ''' add test fills TxtName, TxtDir, TxtActor and TxtCount.
    ''' </summary>
    Private Const Film As String = "3|Leila|Mehrjui|Hatami|4"
    ''' <summary>
    ''' The InputBox prompt that the search buttons show; Answer records it in Shown before typing
    ''' the queued reply.
    ''' </summary>
    Private Const Prompt As String = "کد فیلم را وارد کنید "

    Private Function OpenFilms() As FrmFilm
        Exec("INSERT INTO TBLfilme VALUES (3, 'Leila', 'Mehrjui', 'Hatami', 4)")
        Return Open(Of FrmFilm)()
    End Function

    <Fact>
    Sub AddingAFilmStoresIt()
        Dim form = OpenFilms()
        form.TxtCode.Text = "8"
        ' Enter in the code box checks the code and, when it is new, moves focus on to the name
        ' box.
        PressEnter(form.TxtCode)
        Assert.Same(form.TxtName, form.ActiveControl)
        form.TxtName.Text = "Hamoon"
        form.TxtDir.Text = "Mehrjui"
        form.TxtActor.Text = "Entezami"
        form.TxtCount.Text = "2"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal({"اطلاعات ثبت شد"}, Shown)
        Assert.Equal({Film, "8|Hamoon|Mehrjui|Entezami|2"}, Rows("SELECT * FROM TBLfilme"))
    End Sub

    <Fact>
    Sub ARepeatedOrNonNumericCodeIsRefused()
        Dim form = OpenFilms()
        form.TxtCode.Text = "3"
        ' Enter on the stored code 3 opens the repeat message, which has to run inside Answer or
        ' its modal loop would block the test.
        Answer(Sub() PressEnter(form.TxtCode))
        ' Saving with code 3, and then with the non-numeric x, must both be refused with the
        ' incomplete-details message, leaving only the seeded row.
        Answer(AddressOf form.BtnOk.PerformClick)
        form.TxtCode.Text = "x"
        Answer(AddressOf form.BtnOk.PerformClick)
        Assert.Equal("کد فیلم تکراری می باشد", Shown(0))
        Assert.All(Shown.Skip(1), Sub(m) Assert.StartsWith("مشخصات فیلم را کامل وارد کنید " & vbCrLf, m))
        Assert.Equal({Film}, Rows("SELECT * FROM TBLfilme"))
    End Sub

    <Fact>
    Sub AFilmFoundByCodeIsEditedCodeAndAll()
        Dim form = OpenFilms()
        form.TabControl1.SelectedTab = form.TabPage2
        ' The reply 3 is typed into the InputBox, and the edit boxes are filled from film 3.
        Answer(AddressOf form.BtnSerchE.PerformClick, "3")
        Assert.Equal("Hatami", form.TxtActorE.Text)
        ' The code is changed as well, and the one stored row takes code 4 and count 9 while
        ' keeping the other fields.
        form.TxtCodeE.Text = "4"
        form.TxtCountE.Text = "9"
        Answer(AddressOf form.BtnOkE.PerformClick)
        Assert.Equal({Prompt, "اطلاعات ویرایش  شد"}, Shown)
        Assert.Equal({"4|Leila|Mehrjui|Hatami|9"}, Rows("SELECT * FROM TBLfilme"))
    End Sub

    <Fact>
    Sub AnUnknownCodeIsNotFoundAGridClickFillsTheBoxesAndEmptyFieldsShowEmpty()
        Dim form = OpenFilms()
        form.TabControl1.SelectedTab = form.TabPage2
        ' Code 4 is not stored yet, so the search shows the not-found message and leaves the code
        ' box empty.
        Answer(AddressOf form.BtnSerchE.PerformClick, "4")
        Assert.Equal({Prompt, "رکورد مورد نظر یافت نشد "}, Shown)
        Assert.Equal("", form.TxtCodeE.Text)
        ClickCell(form.DataGridView2, 0)
        ' The click on the empty new-entry row runs inside Answer so any dialog it opens is
        ' closed; the name box still holds row 0's film afterwards.
        Answer(Sub() ClickCell(form.DataGridView2, form.DataGridView2.NewRowIndex))
        Assert.Equal("Leila", form.TxtNameE.Text)
        ' This row holds only a code, so the other columns are null; the search must still show
        ' it, with empty text in the boxes.
        Exec("INSERT INTO TBLfilme (fcode) VALUES (4)")
        Answer(AddressOf form.BtnSerchE.PerformClick, "4")
        Assert.Equal({"4", ""}, {form.TxtCodeE.Text, form.TxtCountE.Text})
    End Sub

    <Fact>
    Sub AFilmIsDeletedAfterYesOnly()
        Dim form = OpenFilms()
        form.TabControl1.SelectedTab = form.TabPage3
        ' A click on row 0 of the delete grid fills the delete boxes, and answering No to the
        ' confirmation keeps the row.
        ClickCell(form.DataGridView3, 0)
        Answer(Sub() ClickCell(form.DataGridView3, form.DataGridView3.NewRowIndex))
        Assert.Equal("Mehrjui", form.TxtDirD.Text)
        Answer(AddressOf form.BtnDel.PerformClick, "No")
        Assert.Equal({Film}, Rows("SELECT * FROM TBLfilme"))
        ' The code box is cleared so that the check after the search shows the search, not the
        ' earlier click, put 3 back before the Yes delete.
        form.TxtCodeD.Text = ""
        Answer(AddressOf form.BtnSerchD.PerformClick, "3")
        Assert.Equal("3", form.TxtCodeD.Text)
        Answer(AddressOf form.BtnDel.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT * FROM TBLfilme"))
        Assert.Equal("OK DELETE", Shown.Last())
    End Sub

End Class

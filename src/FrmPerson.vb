' Keeps customer rows in the TBLperson table of a Jet database file, using three tabs that add,
' edit and delete one customer each. Each database handler builds its own OleDbConnection to the
' same file and runs one parameterized command or adapter fill. It then writes the result into
' text boxes or binds it to a grid; no connection is kept in a field. The edit tab needs a call
' order: a lookup by button or by grid click loads a row and sets oldcode, then the save button's
' update reads it and clears it. Typing in the name or family boxes of the edit and delete tabs
' re-queries their grids by prefix, and entering a tab reloads its grid with the whole table.
Imports System.Data.OleDb

Public Class FrmPerson
    ' The code of the customer last loaded on the edit tab, which the edit keys on.
    Private oldcode As String

    ''' <summary>
    ''' Setting DialogResult closes a form shown with ShowDialog. All three cancel buttons report
    ''' OK, not Cancel, to the caller.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancelv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelv.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCanceld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCanceld.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub TxtCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCode.KeyDown
        ' Enter checks the typed code against the table before the rest is filled in. With no
        ' matching row, focus moves on to the name box. With a match, the duplicate-code message
        ' shows and focus stays here so the code can be changed. This check only steers focus; the
        ' save button can still be pressed either way.
        If e.KeyCode = Keys.Enter Then
            Dim cn As New OleDbConnection

            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

            cn.Open()
            Dim cm As New OleDbCommand

            Dim s As String
            s = "SELECT *FROM  TBLperson WHERE pcode=@pcode"
            cm.Connection = cn
            cm.CommandText = s
            ' OleDb binds parameters by position, not by name, so the order of AddWithValue calls
            ' must match the order of the placeholders in the SQL text.
            cm.Parameters.AddWithValue("@pcode", TxtCode.Text)
            Dim r As OleDbDataReader
            r = cm.ExecuteReader
            If Not r.HasRows Then
                TxtName.Select()
            Else
                MsgBox("کد مشتری تکراری می باشد", MsgBoxStyle.SystemModal, "کد مشتری")
            End If
            cn.Close()
        End If
    End Sub

    Private Sub TxtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtName.KeyDown
        ' Enter moves focus one field on. On the add tab the chain runs code, name, family,
        ' telephone, address, then the save button, so a record can be filled without the mouse.
        If e.KeyCode = Keys.Enter Then
            TxtFam.Select()
        End If
    End Sub

    Private Sub TxtFam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFam.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtTel.Select()
        End If
    End Sub

    Private Sub TxtTel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtTel.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtAdress.Select()
        End If
    End Sub

    Private Sub TxtAdress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdress.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOk.Select()
        End If
    End Sub

    Private Sub TxtCodev_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCodev.KeyDown
        ' On the edit tab the same Enter chain starts at the code box and ends on the edit save
        ' button.
        If e.KeyCode = Keys.Enter Then
            TxtNamev.Select()
        End If
    End Sub

    Private Sub TxtNamev_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNamev.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFamv.Select()
        End If
    End Sub

    ''' <summary>
    ''' Refilters the edit grid on every keystroke, using both edit name boxes as prefixes. Example:
    ''' name "Al" with an empty family box gives LIKE 'Al%' and LIKE '%', which matches every row
    ''' whose pname starts with Al and whose pfam is not null. A row with a null pname or pfam never
    ''' matches LIKE, so it drops out even when both boxes are empty.
    ''' </summary>
    Private Sub TxtNamev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNamev.TextChanged

        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")

        Dim dm As New OleDbDataAdapter("SELECT   pcode,pname,pfam,ptel,paddress from  TBLperson  where pname like @pname and pfam like @pfam ", cn)
        dm.SelectCommand.Parameters.AddWithValue("@pname", TxtNamev.Text & "%")
        dm.SelectCommand.Parameters.AddWithValue("@pfam", TxtFamv.Text & "%")

        Dim dst As New DataSet
        ' Fill opens the closed connection itself and closes it again. Each call binds a fresh
        ' DataSet, so earlier results are dropped from the grid.
        dm.Fill(dst, "TBLperson")
        DataGridView2.DataSource = dst
        DataGridView2.DataMember = "TBLperson"
        cn.Close()
    End Sub


    Private Sub TxtFamv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFamv.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtTelv.Select()
        End If
    End Sub

    Private Sub TxtTelv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtTelv.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtAdressv.Select()
        End If
    End Sub

    Private Sub TxtAdressv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdressv.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOkv.Select()
        End If
    End Sub

    Private Sub TxtCoded_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCoded.KeyDown
        ' On the delete tab the Enter chain ends on the delete button.
        If e.KeyCode = Keys.Enter Then
            TxtNamed.Select()
        End If
    End Sub

    Private Sub TxtNamed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNamed.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFamd.Select()
        End If
    End Sub

    Private Sub TxtFamd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFamd.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtTeld.Select()
        End If
    End Sub

    Private Sub TxtTeld_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtTeld.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtAdressd.Select()
        End If
    End Sub

    Private Sub TxtAdressd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdressd.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnDel.Select()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the add tab's five boxes as one new row, all passed as text. Only after the insert
    ''' succeeds are the boxes cleared for the next customer. DataGridView1 is not refreshed here;
    ''' only the load handler and TabPage1's Enter handler fill it.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim cn As New OleDbConnection

        Try
            Dim cm As New OleDbCommand

            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

            cn.Open()
            Dim str As String
            str = "INSERT INTO Tblperson(pcode,pname,pfam,ptel,paddress)" _
            & "VALUES(@pcode,@pname,@pfam,@ptel,@paddress)"

            cm.Connection = cn
            cm.CommandText = str
            ' Parameter order matches the column list and the VALUES list above.
            cm.Parameters.AddWithValue("@pcode", TxtCode.Text)
            cm.Parameters.AddWithValue("@pname", TxtName.Text)
            cm.Parameters.AddWithValue("@pfam", TxtFam.Text)
            cm.Parameters.AddWithValue("@ptel", TxtTel.Text)
            cm.Parameters.AddWithValue("@paddress", TxtAdress.Text)
            cm.ExecuteNonQuery()
            cn.Close()
            MsgBox("اطلاعات ثبت شد")
            TxtCode.Text = ""
            TxtName.Text = ""
            TxtFam.Text = ""
            TxtTel.Text = ""
            TxtAdress.Text = ""
        Catch ex As Exception
            cn.Close()
            ' Every failure reaches this handler, whatever its cause, and shows the same "fill in
            ' all details" message, followed by the cause.
            MsgBox("مشخصات مشتری را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات مشتری")

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick( _
 ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
  Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Looks up one customer for the edit tab by a code typed into an input box, then fills the
    ''' edit boxes from that row.
    ''' </summary>
    Private Sub BtnSerch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerch.Click
        Dim Cn As New OleDbConnection

        Dim Rs As OleDbDataReader
        Dim Sql As String
        Dim Cmd As OleDbCommand

        Cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

        Cn.Open()
        Cmd = New OleDbCommand
        ' Val keeps only the leading number of the reply. "42abc" becomes 42, and an empty or
        ' cancelled box becomes 0, so the search then runs for code "0". Leading zeros are lost
        ' too: "007" is searched as "7".
        TxtCodev.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری", ))

        Sql = "SELECT *FROM  TBLperson WHERE pcode=@pcode"

        Cmd.Connection = Cn
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@pcode", TxtCodev.Text)
        Rs = Cmd.ExecuteReader

        ' On no match the boxes are cleared, so oldcode below is set to empty and no earlier
        ' lookup's code carries over to the next save.
        If Not Rs.HasRows Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
            TxtTelv.Text = ""
            TxtAdressv.Text = ""

        Else
            ' Only the first matching row is read. Each column is converted to text, a null one
            ' to an empty box.
            Rs.Read()
            ' pcode needs no & "" because this row matched pcode=@pcode and so cannot hold a null
            ' there.
            TxtCodev.Text = Rs("pcode")
            TxtNamev.Text = Rs("pname") & ""
            TxtFamv.Text = Rs("pfam") & ""
            TxtTelv.Text = Rs("ptel") & ""
            TxtAdressv.Text = Rs("paddress") & ""
        End If
        ' Set from the box after it is filled from the row, so it holds the code as the database
        ' returned it, not as typed.
        oldcode = TxtCodev.Text
        Cn.Close()

    End Sub

    ''' <summary>
    ''' Writes the edit boxes back over one row. On success it clears oldcode and the boxes, so the
    ''' next save needs a new lookup. Clearing the name and family boxes fires their TextChanged
    ''' handlers, which refill the edit grid with every row whose name and family are not null. The
    ''' affected-row count is not read, so the confirmation also shows when no row had the key.
    ''' </summary>
    Private Sub BtnOkv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkv.Click
        Dim cn As New OleDbConnection

        Try
            Dim cm As New OleDbCommand
            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

            cn.Open()
            Dim str As String
            ' The SET list takes its code from TxtCodev and the WHERE clause the code of the
            ' customer last loaded, so a changed code is stored on that row. With none loaded, it
            ' is the row whose code is in the box.
            str = "Update  Tblperson  SET Pcode =@pcode" & _
            ",Pname=@pname, Pfam=@pfam,ptel=@ptel" & _
            ",paddress=@paddress" & _
            "  WHERE Pcode=@oldcode"
            cm.Connection = cn
            cm.CommandText = str
            cm.Parameters.AddWithValue("@pcode", TxtCodev.Text)
            cm.Parameters.AddWithValue("@pname", TxtNamev.Text)
            cm.Parameters.AddWithValue("@pfam", TxtFamv.Text)
            cm.Parameters.AddWithValue("@ptel", TxtTelv.Text)
            cm.Parameters.AddWithValue("@paddress", TxtAdressv.Text)
            ' @oldcode must stay last to line up with the WHERE placeholder. Example: load code 5,
            ' change the box to 9 and save; the row with code 5 now has code 9.
            cm.Parameters.AddWithValue("@oldcode", If(oldcode = "", TxtCodev.Text, oldcode))
            cm.ExecuteNonQuery()
            cn.Close()
            ' Cleared only after the update succeeds. On failure the catch leaves it set, so a
            ' retry still targets the loaded row.
            oldcode = ""

            MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
            TxtTelv.Text = ""
            TxtAdressv.Text = ""
        Catch ex As Exception
            cn.Close()
            MsgBox("مشخصات مشتری را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات مشتری")
        End Try

    End Sub

    ''' <summary>
    ''' The same lookup as BtnSerch_Click, but it fills the delete tab's boxes. It sets no key
    ''' field, because the delete reads TxtCoded directly.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Dim Cn As New OleDbConnection

        Dim Rs As OleDbDataReader
        Dim Sql As String
        Dim Cmd As OleDbCommand

        Cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

        Cn.Open()
        Cmd = New OleDbCommand
        TxtCoded.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری", ))
        Sql = "SELECT *FROM  TBLperson WHERE pcode=@pcode"

        Cmd.Connection = Cn
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@pcode", TxtCoded.Text)
        Rs = Cmd.ExecuteReader


        If Not Rs.HasRows Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCoded.Text = ""
            TxtNamed.Text = ""
            TxtFamd.Text = ""
            TxtTeld.Text = ""
            TxtAdressd.Text = ""


        Else
            Rs.Read()
            ' Filling TxtNamed and TxtFamd fires their TextChanged handlers. The delete grid then
            ' narrows to customers whose name and family start with the loaded ones.
            TxtCoded.Text = Rs("pcode")
            TxtNamed.Text = Rs("pname") & ""
            TxtFamd.Text = Rs("pfam") & ""
            TxtTeld.Text = Rs("ptel") & ""
            TxtAdressd.Text = Rs("paddress") & ""
        End If
        Cn.Close()

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes every row whose pcode equals the delete tab's code box,
    ''' whatever the other boxes show. Only No cancels. The deleted-row count is not read, so the
    ''' confirmation appears even when no row had that code.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        Dim dr As MsgBoxResult
        dr = MsgBox("ARE YOU SURE DELET RECORD?", MsgBoxStyle.SystemModal Or MsgBoxStyle.YesNo, "DELETE")
        If dr = MsgBoxResult.No Then
        Else
            Dim cn As New OleDbConnection
            Dim cm As New OleDbCommand
            Dim s As String

            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

            cn.Open()
            s = "DELETE  FROM  TBLperson WHERE  pcode=@pcode"
            cm.Connection = cn
            cm.CommandText = s
            cm.Parameters.AddWithValue("@pcode", TxtCoded.Text)
            cm.ExecuteNonQuery()
            cn.Close()
            MsgBox("OK DELETE")
            TxtCoded.Text = ""
            TxtNamed.Text = ""
            TxtFamd.Text = ""
            TxtTeld.Text = ""
            TxtAdressd.Text = ""
        End If
    End Sub

    Private Sub TxtCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCode.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Fills DataGridView1 with the whole table when the form opens. No Close is needed here,
    ''' because Fill opens and closes the closed connection itself.
    ''' </summary>
    Private Sub FrmPerson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim dm As New OleDbDataAdapter("SELECT   * from TBLperson ", cn)
        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView1.DataSource = dst
        DataGridView1.DataMember = "TBLperson"


    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim dm As New OleDbDataAdapter("SELECT   * from TBLperson ", cn)
        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView1.DataMember = "TBLperson"
        DataGridView1.DataSource = dst
        cn.Close()
    End Sub

    ''' <summary>
    ''' Entering the tab reloads its grid from the full table. This drops any name filter left from
    ''' typing and shows changes made on other tabs.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim dm As New OleDbDataAdapter("SELECT   * from TBLperson ", cn)
        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView2.DataSource = dst
        DataGridView2.DataMember = "TBLperson"
        cn.Close()
    End Sub

    ''' <summary>
    ''' Same reload for DataGridView1 when its tab is entered.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim dm As New OleDbDataAdapter("SELECT   * from TBLperson ", cn)
        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView1.DataSource = dst
        DataGridView1.DataMember = "TBLperson"
        cn.Close()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Same reload for the delete tab's grid.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim dm As New OleDbDataAdapter("SELECT   * from TBLperson ", cn)
        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView3.DataSource = dst
        DataGridView3.DataMember = "TBLperson"
        cn.Close()
    End Sub

    Private Sub DataGridView2_CellContentClick( _
 ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
  Handles DataGridView2.CellContentClick

        Dim pcode As String
        ' Column index 0 is the pcode column. Item uses the column's collection index, so the user
        ' reordering columns on screen does not change it. A click on the header or on the blank
        ' new-row line loads nothing.
        If e.RowIndex < 0 OrElse DataGridView2.Rows(e.RowIndex).IsNewRow Then Exit Sub
        pcode = DataGridView2.Item(0, e.RowIndex).Value
        ' The clicked row is read again from the database rather than copied from the grid, so the
        ' boxes show the stored values. A row deleted since the grid was filled takes the
        ' not-found branch.
        Dim Cn As New OleDbConnection

        Dim Rs As OleDbDataReader
        Dim Sql As String
        Dim Cmd As OleDbCommand

        Cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

        Cn.Open()
        Cmd = New OleDbCommand
        Sql = "SELECT *FROM  TBLperson WHERE pcode=@pcode"

        Cmd.Connection = Cn
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@pcode", pcode)
        Rs = Cmd.ExecuteReader
        If Not Rs.HasRows Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
            TxtTelv.Text = ""
            TxtAdressv.Text = ""

        Else
            Rs.Read()
            TxtCodev.Text = Rs("pcode")
            ' Setting TxtNamev and TxtFamv fires their TextChanged handlers, which rebind this
            ' same grid. It narrows to rows whose name and family start with the clicked
            ' customer's.
            TxtNamev.Text = Rs("pname") & ""
            TxtFamv.Text = Rs("pfam") & ""
            TxtTelv.Text = Rs("ptel") & ""
            TxtAdressv.Text = Rs("paddress") & ""
        End If
        ' A grid click therefore starts an edit the same way BtnSerch_Click does, setting the key
        ' the save will use.
        oldcode = TxtCodev.Text
        Cn.Close()

    End Sub

    ''' <summary>
    ''' Runs the same query as TxtNamev_TextChanged, so a change in either box filters on both.
    ''' </summary>
    Private Sub TxtFamv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFamv.TextChanged
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")

        Dim dm As New OleDbDataAdapter("SELECT   pcode,pname,pfam,ptel,paddress from  TBLperson  where pname like @pname and pfam like @pfam ", cn)
        dm.SelectCommand.Parameters.AddWithValue("@pname", TxtNamev.Text & "%")
        dm.SelectCommand.Parameters.AddWithValue("@pfam", TxtFamv.Text & "%")

        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView2.DataSource = dst
        DataGridView2.DataMember = "TBLperson"
        cn.Close()
    End Sub

    ''' <summary>
    ''' The delete tab's version of the prefix filter. It binds DataGridView3 by the same rule,
    ''' where null names or families never match.
    ''' </summary>
    Private Sub TxtNamed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNamed.TextChanged

        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")

        Dim dm As New OleDbDataAdapter("SELECT  pcode,pname,pfam,ptel,paddress from  TBLperson  where pname like @pname and pfam like @pfam ", cn)
        dm.SelectCommand.Parameters.AddWithValue("@pname", TxtNamed.Text & "%")
        dm.SelectCommand.Parameters.AddWithValue("@pfam", TxtFamd.Text & "%")

        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView3.DataSource = dst
        DataGridView3.DataMember = "TBLperson"
        cn.Close()
    End Sub

    ''' <summary>
    ''' Runs the same query as TxtNamed_TextChanged, so either delete-tab box filters on both.
    ''' </summary>
    Private Sub TxtFamd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFamd.TextChanged
        Dim cn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")

        Dim dm As New OleDbDataAdapter("SELECT   pcode,pname,pfam,ptel,paddress from  TBLperson  where pname like @pname and pfam like @pfam ", cn)
        dm.SelectCommand.Parameters.AddWithValue("@pname", TxtNamed.Text & "%")
        dm.SelectCommand.Parameters.AddWithValue("@pfam", TxtFamd.Text & "%")

        Dim dst As New DataSet
        dm.Fill(dst, "TBLperson")
        DataGridView3.DataSource = dst
        DataGridView3.DataMember = "TBLperson"

        cn.Close()
    End Sub

    Private Sub DataGridView3_CellContentClick( _
 ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
  Handles DataGridView3.CellContentClick

        ' Any exception is caught and ignored, for instance from a header click whose row index is
        ' -1. The delete boxes then stay as they were and no message is shown.
        Try
            Dim pcode As String
            pcode = DataGridView3.Item(0, e.RowIndex).Value
            Dim Cn As New OleDbConnection

            Dim Rs As OleDbDataReader
            Dim Sql As String
            Dim Cmd As OleDbCommand

            Cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"

            Cn.Open()
            Cmd = New OleDbCommand
            Sql = "SELECT *FROM  TBLperson WHERE pcode=@pcode"

            Cmd.Connection = Cn
            Cmd.CommandText = Sql
            Cmd.Parameters.AddWithValue("@pcode", pcode)
            Rs = Cmd.ExecuteReader
            ' As in the edit grid's handler, a row deleted since the grid was filled clears the
            ' delete boxes, so BtnDel then runs with an empty code.
            If Not Rs.HasRows Then
                MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
                TxtCoded.Text = ""
                TxtNamed.Text = ""
                TxtFamd.Text = ""
                TxtTeld.Text = ""
                TxtAdressd.Text = ""

            Else
                Rs.Read()
                TxtCoded.Text = Rs("pcode")
                TxtNamed.Text = Rs("pname") & ""
                TxtFamd.Text = Rs("pfam") & ""
                TxtTeld.Text = Rs("ptel") & ""
                TxtAdressd.Text = Rs("paddress") & ""
            End If
            Cn.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TxtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtName.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
End Class

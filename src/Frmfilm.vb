' Keeps a film table in a Jet database file, with one tab page each for adding, editing and
' deleting rows. Entering a tab reloads the whole table into that tab's grid. On the edit and
' delete tabs, a code search or a grid click loads one row into that tab's text boxes. The Ok or
' delete button then writes the boxes back by code. The field oldfcode links the edit loaders to
' the update: each loader sets it, and the update keys on it and then clears it. Every handler
' opens its own connection and closes it before returning, so nothing stays open between handlers.
Imports System.Data.OleDb
Imports System.Math
Public Class FrmFilm

    ' The code of the film last loaded on the edit tab, which the edit keys on.
    Private oldfcode As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Deletes the rows whose fcode equals TxtCodeD's text, after a Yes/No prompt; choosing No
    ''' returns before any connection is made. The code is read from the box, so text typed by hand
    ''' works as well as a search or grid click. A code that matches no row deletes nothing, and the
    ''' same confirmation still follows. This handler has no Try, so an exception from opening or
    ''' deleting leaves it.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim sql As String
        Dim msg As MsgBoxResult
        msg = MsgBox("ARE YOU SURE DELETE RECORD?", MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "DELETE")
        If msg = MsgBoxResult.No Then
            Exit Sub
        End If
        cn = New OleDb.OleDbConnection()
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        sql = "DELETE  FROM  TBLfilme WHERE  fcode=?"
        cmd.Connection = cn
        cmd.CommandText = sql
        ' OleDb fills each ? by position, so the order of the Add calls fixes which value goes
        ' where; the name given is only a label.
        cmd.Parameters.AddWithValue("fcode", TxtCodeD.Text)
        cmd.ExecuteNonQuery()
        cn.Close()
        MsgBox("OK DELETE")
        TxtCodeD.Text = ""
        TxtNameD.Text = ""
        TxtDirD.Text = ""
        TxtActorD.Text = ""
        TxtCountD.Text = ""
        ' Refresh only repaints, so the tab's Enter handler reloads the rows first.
        TabPage3_Enter(sender, e)
        DataGridView3.Refresh()

    End Sub

    ''' <summary>
    ''' All three cancel buttons do the same thing. On a form shown with ShowDialog, setting
    ''' DialogResult closes the form and returns OK to the caller.
    ''' </summary>
    Private Sub BtnCancelD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelD.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancelE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelE.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Inserts one row built from the five add-tab boxes, each passed as text. Which texts are
    ''' accepted depends on the table's column types, and any rejection lands in the Catch below.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim sql As String
        ' The connection is created outside the Try so the Catch can still reach it and close it.
        cn = New OleDb.OleDbConnection()
        Try
            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cn.Open()
            cmd = New OleDb.OleDbCommand
            sql = "INSERT INTO Tblfilme(fcode,fname,fdir,factor,fcount)VALUES(?,?,?,?,?)"

            cmd.Connection = cn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("fcode", TxtCode.Text)
            cmd.Parameters.AddWithValue("fname", TxtName.Text)
            cmd.Parameters.AddWithValue("fdir", TxtDir.Text)
            cmd.Parameters.AddWithValue("factor", TxtActor.Text)
            cmd.Parameters.AddWithValue("fcount", TxtCount.Text)
            ' The duplicate-code lookup in TxtCode_KeyDown runs only on Enter in the code box, so
            ' a click on this button inserts without that lookup.
            cmd.ExecuteNonQuery()
            cn.Close()
            MsgBox("اطلاعات ثبت شد")
            TxtCode.Text = ""
            TxtName.Text = ""
            TxtDir.Text = ""
            TxtActor.Text = ""
            TxtCount.Text = ""
            ' The new row appears in DataGridView1 only once TabPage1's Enter handler runs again
            ' and rebinds the grid.
            DataGridView1.Refresh()
        Catch ex As Exception
            cn.Close()
            ' Every failure ends here, not only missing fields: a failed open, a rejected value or
            ' a refused insert all show the same message, followed by the cause.
            MsgBox("مشخصات فیلم را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات فیلم")
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, looks up the typed code. An unused code moves focus on to the name box. A code
    ''' already in use shows the duplicate message and leaves focus in the code box so it can be
    ''' changed. Other keys do nothing here.
    ''' </summary>
    Private Sub TxtCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCode.KeyDown
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim sql As String
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            cn = New OleDb.OleDbConnection()
            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cn.Open()
            cmd = New OleDb.OleDbCommand
            sql = "SELECT *FROM  TBLfilme WHERE fcode=?"
            cmd.Connection = cn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("fcode", TxtCode.Text)
            dr = cmd.ExecuteReader
            ' Only whether a row exists matters here; no column of the row is read.
            If dr.HasRows = False Then
                cn.Close()
                TxtName.Select()
                Exit Sub
            Else
                MsgBox("کد فیلم تکراری می باشد", MsgBoxStyle.SystemModal, "کد فیلم")
            End If
            cn.Close()
        End If
    End Sub


    ''' <summary>
    ''' Enter moves focus along the add tab in a fixed order: code (after its lookup), name,
    ''' director, actor, count, then the Ok button.
    ''' </summary>
    Private Sub TxtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtName.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtDir.Select()
        End If
    End Sub

    Private Sub TxtDir_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDir.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtActor.Select()
        End If
    End Sub

    Private Sub TxtActor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtActor.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtCount.Select()
        End If
    End Sub

    Private Sub TxtCount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCount.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            BtnOk.Select()
        End If
    End Sub

    ''' <summary>
    ''' Writes the five edit-tab boxes back to one row. The key comes from oldfcode when it is set,
    ''' and from the code box when it is not.
    ''' </summary>
    Private Sub BtnOkE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkE.Click
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim sql As String
        cn = New OleDb.OleDbConnection()
        Try
            cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cn.Open()
            cmd = New OleDb.OleDbCommand
            ' The new fcode is read from TxtCodeE and the WHERE key is the code of the film last
            ' loaded, so a changed code is stored on that row. With none loaded, the row changed
            ' is the one whose code equals the box text when this runs.
            sql = "update tblfilme set fcode=?,fname=?,fdir=?,factor=?,fcount=? WHERE fcode=?"
            cmd.Connection = cn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("fcode", TxtCodeE.Text)
            cmd.Parameters.AddWithValue("fname", TxtNameE.Text)
            cmd.Parameters.AddWithValue("fdir", TxtDirE.Text)
            cmd.Parameters.AddWithValue("factor", TxtActorE.Text)
            cmd.Parameters.AddWithValue("fcount", TxtCountE.Text)
            ' Being sixth, this value fills the ? in the WHERE clause. For example, load film 12,
            ' change the code box to 15, then save: the command becomes SET fcode=15 … WHERE
            ' fcode=12.
            cmd.Parameters.AddWithValue("oldfcode", If(oldfcode = "", TxtCodeE.Text, oldfcode))
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The key is cleared only after a successful update. A second save without a fresh
            ' load therefore keys on whatever is then in the code box.
            oldfcode = ""
            MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
            TxtDirE.Text = ""
            TxtActorE.Text = ""
            TxtCountE.Text = ""
            ' As with the add tab, the edited values reach DataGridView2 only when TabPage2 is
            ' entered again.
            DataGridView2.Refresh()
        Catch ex As Exception
            cn.Close()
            MsgBox("مشخصات فیلم را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات فیلم")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a code, loads the matching row into the edit boxes, and records its code in
    ''' oldfcode for BtnOkE_Click.
    ''' </summary>
    Private Sub BtnSerchE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerchE.Click
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim sql As String
        cn = New OleDb.OleDbConnection()
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        ' Val keeps only the leading numeric part of the reply, so typing "12a" searches for "12"
        ' and "007" searches for "7".
        TxtCodeE.Text = Val(InputBox("کد فیلم را وارد کنید ", "جستجو برای کد فیلم"))
        sql = "SELECT *FROM  TBLfilme WHERE fcode=?"
        cmd.Connection = cn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("fcode", TxtCodeE.Text)
        dr = cmd.ExecuteReader
        ' When nothing matches, the boxes are cleared. The assignment to oldfcode below then
        ' empties it too, so a later update falls back to the code box.
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
            TxtDirE.Text = ""
            TxtActorE.Text = ""
            TxtCountE.Text = ""
        Else
            dr.Read()
            TxtCodeE.Text = dr.Item("fcode")
            ' Concatenating with "" turns a DBNull column into an empty string before it reaches
            ' the text box.
            TxtNameE.Text = dr.Item("fname") & ""
            TxtDirE.Text = dr.Item("fdir") & ""
            TxtActorE.Text = dr.Item("factor") & ""
            TxtCountE.Text = dr.Item("fcount") & ""
        End If
        ' This runs whether or not a row was found, so oldfcode always reflects the code box just
        ' after the search.
        oldfcode = TxtCodeE.Text
        cn.Close()
        ' Focus returns to the code box, which starts the Enter chain through the edit boxes.
        TxtCodeE.Select()
    End Sub

    ''' <summary>
    ''' Same lookup as BtnSerchE_Click, but it fills the delete boxes and does not touch oldfcode,
    ''' because the delete keys on TxtCodeD's text directly.
    ''' </summary>
    Private Sub BtnSerchD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerchD.Click
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim sql As String
        cn = New OleDb.OleDbConnection()
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        TxtCodeD.Text = Val(InputBox("کد فیلم را وارد کنید ", "جستجو برای کد فیلم"))
        sql = "SELECT *FROM  TBLfilme WHERE fcode=?"
        cmd.Connection = cn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("fcode", TxtCodeD.Text)
        dr = cmd.ExecuteReader
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeD.Text = ""
            TxtNameD.Text = ""
            TxtDirD.Text = ""
            TxtActorD.Text = ""
            TxtCountD.Text = ""
        Else
            dr.Read()
            TxtCodeD.Text = dr.Item("fcode")
            TxtNameD.Text = dr.Item("fname") & ""
            TxtDirD.Text = dr.Item("fdir") & ""
            TxtActorD.Text = dr.Item("factor") & ""
            TxtCountD.Text = dr.Item("fcount") & ""
        End If
        cn.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus along the edit tab in the same order as on the add tab, ending on BtnOkE.
    ''' </summary>
    Private Sub TxtCodeE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCodeE.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtNameE.Select()
        End If
    End Sub

    Private Sub TxtNameE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNameE.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtDirE.Select()
        End If
    End Sub

    Private Sub TxtDirE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDirE.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtActorE.Select()
        End If
    End Sub

    Private Sub TxtActorE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtActorE.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            TxtCountE.Select()
        End If
    End Sub

    Private Sub TxtCountE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCountE.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            BtnOkE.Select()
        End If
    End Sub

    ''' <summary>
    ''' Builds a new DataSet on each entry and binds DataGridView1 to its TBLfilme table, so the
    ''' grid shows the table as it stands now. Fill opens the closed connection itself and closes it
    ''' again afterwards.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Dim conn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim da As New OleDbDataAdapter("SELECT   * from TBLfilme ", conn)
        Dim ds As New DataSet()
        da.Fill(ds, "TBLfilme")
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "TBLfilme"
        conn.Close()
    End Sub

    ''' <summary>
    ''' Same reload for the edit tab. Row clicks on this grid read column 0 of this binding.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Dim conn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim da As New OleDbDataAdapter("SELECT   * from TBLfilme ", conn)
        Dim ds As New DataSet()
        da.Fill(ds, "TBLfilme")
        DataGridView2.DataSource = ds
        DataGridView2.DataMember = "TBLfilme"
        conn.Close()

    End Sub

    Private Sub TabPage3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub
    ''' <summary>
    ''' Same reload for the delete tab. BtnDel_Click also calls this directly after deleting,
    ''' passing its own sender and e.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        Dim conn As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim da As New OleDbDataAdapter("SELECT   * from TBLfilme ", conn)
        Dim ds As New DataSet()
        da.Fill(ds, "TBLfilme")
        DataGridView3.DataSource = ds
        DataGridView3.DataMember = "TBLfilme"
        conn.Close()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' Column 0 is bound to fcode, so this takes the code of the clicked row and reloads that
        ' record into the edit boxes. A click on the header or on the blank new-row line loads
        ' nothing.
        If e.RowIndex < 0 OrElse DataGridView2.Rows(e.RowIndex).IsNewRow Then Exit Sub
        ' The cell value is converted to text by this assignment, so a stored 12 becomes "12"
        ' before it is bound as the parameter.
        Dim fcode As String = DataGridView2.Item(0, e.RowIndex).Value
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim sql As String
        cn = New OleDb.OleDbConnection()
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        sql = "SELECT *FROM  TBLfilme WHERE fcode=?"
        cmd.Connection = cn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("fcode", fcode)
        dr = cmd.ExecuteReader
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
            TxtDirE.Text = ""
            TxtActorE.Text = ""
            TxtCountE.Text = ""
        Else
            dr.Read()
            TxtCodeE.Text = dr.Item("fcode")
            TxtNameE.Text = dr.Item("fname") & ""
            TxtDirE.Text = dr.Item("fdir") & ""
            TxtActorE.Text = dr.Item("factor") & ""
            TxtCountE.Text = dr.Item("fcount") & ""
        End If
        ' As in BtnSerchE_Click, the clicked row's code becomes the key that BtnOkE_Click will
        ' update.
        oldfcode = TxtCodeE.Text
        cn.Close()
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' Column 0 is bound to fcode, so this takes the code of the clicked row and reloads that
        ' record into the delete boxes. A click on the header or on the blank new-row line loads
        ' nothing.
        If e.RowIndex < 0 OrElse DataGridView3.Rows(e.RowIndex).IsNewRow Then Exit Sub
        ' Unlike the edit grid's click, this sets no key field, because the delete reads TxtCodeD
        ' when it runs.
        Dim fcode As String = DataGridView3.Item(0, e.RowIndex).Value
        Dim cn As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim sql As String
        cn = New OleDb.OleDbConnection()
        cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        sql = "SELECT *FROM  TBLfilme WHERE fcode=?"
        cmd.Connection = cn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("fcode", fcode)
        dr = cmd.ExecuteReader
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeD.Text = ""
            TxtNameD.Text = ""
            TxtDirD.Text = ""
            TxtActorD.Text = ""
            TxtCountD.Text = ""
        Else
            dr.Read()
            TxtCodeD.Text = dr.Item("fcode")
            TxtNameD.Text = dr.Item("fname") & ""
            TxtDirD.Text = dr.Item("fdir") & ""
            TxtActorD.Text = dr.Item("factor") & ""
            TxtCountD.Text = dr.Item("fcount") & ""
        End If
        cn.Close()
    End Sub

    Private Sub TxtNameE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNameE.TextChanged

    End Sub

    Private Sub TxtCodeE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodeE.TextChanged

    End Sub

    Private Sub TxtDirE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDirE.TextChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
End Class

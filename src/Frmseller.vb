' Keeps seller rows in table Tblseller of the Jet database cdcloob.mdb through one form, with
' separate sets of boxes for adding, editing and deleting and three grids that list the table.
' Each event that touches the database builds its own connection to that file instead of sharing
' one. Rows reach the edit boxes from BtnSerchv or a click in DataGridView4, and the delete boxes
' from BtnSerch or a click in DataGridView5. The edit loaders record the loaded code in oldscode,
' and BtnOkv uses it to pick the row to update. Pressing Enter moves focus through each set of
' boxes to its button.
Imports System.Data.OleDb

Public Class FrmSeller

    ' The code of the seller last loaded on the edit tab, which the edit keys on.
    Private oldscode As String


    ''' <summary>
    ''' Each of the three cancel buttons sets DialogResult to OK. On a form shown with ShowDialog
    ''' this closes the form, and the caller gets OK, not Cancel.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancelv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelv.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Enter in the add-code box looks the code up. With no match, focus moves on to the name box.
    ''' With a match, the duplicate message shows and focus stays on the code. This only warns:
    ''' BtnOk runs its insert without repeating the lookup.
    ''' </summary>
    Private Sub TxtCode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim cnn As New OleDbConnection
            cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cnn.Open()

            Dim cmd As New OleDbCommand
            Dim sql As String
            sql = "SELECT *FROM  Tblseller WHERE scode=?"
            cmd.Connection = cnn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@scode", TxtCode.Text)
            Dim dr As OleDbDataReader

            dr = cmd.ExecuteReader
            ' HasRows is True when at least one row already has this code, so any existing seller
            ' keeps focus from moving to the name box.
            If dr.HasRows = False Then
                TxtName.Select()
            Else
                MsgBox("کد فروشنده تکراری می باشد", MsgBoxStyle.SystemModal, "کد فروشنده")

            End If
            cnn.Close()

        End If
    End Sub

    Private Sub TxtCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCode.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus from code to name, then family name, then the OK button, where a further
    ''' Enter clicks it.
    ''' </summary>
    Private Sub TxtName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFam.Select()
        End If
    End Sub

    Private Sub TxtFam_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFam.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOk.Select()
        End If
    End Sub

    Private Sub TxtFam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFam.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Focus starts in the add-code box so typing can begin at once.
    ''' </summary>
    Private Sub FrmSeller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtCode.Select()
    End Sub

    ''' <summary>
    ''' The edit boxes follow the same Enter chain to BtnOkv, but the edit code box does no
    ''' duplicate lookup.
    ''' </summary>
    Private Sub TxtCodev_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCodev.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNamev.Select()
        End If
    End Sub

    Private Sub TxtCodev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodev.TextChanged

    End Sub

    Private Sub TxtNamev_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNamev.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFamv.Select()
        End If
    End Sub

    Private Sub TxtFamv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFamv.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOkv.Select()
        End If
    End Sub

    Private Sub TxtFamv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFamv.TextChanged

    End Sub

    ''' <summary>
    ''' The delete chain ends on BtnDel, so Enter there goes straight to the confirmation prompt.
    ''' </summary>
    Private Sub TxtCoded_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCoded.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNamed.Select()
        End If
    End Sub

    Private Sub TxtNamed_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNamed.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtFamd.Select()
        End If
    End Sub

    Private Sub TxtFamd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtFamd.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnDel.Select()
        End If
    End Sub

    ''' <summary>
    ''' Inserts one row from the three add boxes, with the values added in the column order of the
    ''' statement.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim cnn As New OleDbConnection
        Try
            cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cnn.Open()

            Dim cmd As New OleDbCommand
            Dim sql As String
            sql = "INSERT INTO Tblseller(scode,sname,sfam)VALUES(?,?,?)"
            cmd.Connection = cnn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@scode", TxtCode.Text)
            cmd.Parameters.AddWithValue("@sname", TxtName.Text)
            cmd.Parameters.AddWithValue("@sfam", TxtFam.Text)
            cmd.ExecuteNonQuery()
            cnn.Close()
            MsgBox("اطلاعات ثبت شد")

            TxtCode.Text = ""
            TxtName.Text = ""
            TxtFam.Text = ""

        Catch ex As Exception
            ' Close does nothing on a connection that is already closed or never opened, so this
            ' line covers both a failed Open and a failed insert.
            cnn.Close()
            ' Every exception lands here, including a failed open or a rejected insert, and all of
            ' them show the same incomplete-input message, followed by the cause. The boxes are
            ' cleared only after a successful insert.
            MsgBox("مشخصات را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات فروشنده")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up one seller by code and shows it in the delete boxes.
    ''' </summary>
    Private Sub BtnSerch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerch.Click
        Dim cnn As New OleDbConnection
        Dim cmd As New OleDbCommand
        cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cnn.Open()

        ' The typed code passes through Val before the query. So "42" and " 42 " both search for
        ' 42, "12abc" searches for 12, and an empty entry or Cancel searches for 0.
        TxtCoded.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری"))
        Dim sql As String
        sql = "SELECT *FROM  TBLseller WHERE scode=?"
        cmd.Connection = cnn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@scode", TxtCoded.Text)
        Dim dr As OleDbDataReader
        dr = cmd.ExecuteReader
        ' No match clears all three delete boxes, including the code box that Val just filled.
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCoded.Text = ""
            TxtNamed.Text = ""
            TxtFamd.Text = ""
        Else
            ' Only the first matching row is read into the boxes.
            dr.Read()
            ' A null field shows as an empty box.
            TxtCoded.Text = dr("scode")
            TxtNamed.Text = dr("sname") & ""
            TxtFamd.Text = dr("sfam") & ""
        End If
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Deletes every row whose code equals the text in TxtCoded at click time, which may have been
    ''' typed or changed after a search. Choosing No returns before any connection is made.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        Dim answer As MsgBoxResult
        answer = MsgBox("ARE YOU SURE DELETE RECORD?", MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo, "DELETE")
        If answer = vbNo Then
            Exit Sub
        End If
        Dim cnn As New OleDbConnection
        cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cnn.Open()
        Dim cmd As New OleDbCommand
        Dim sql As String
        sql = "DELETE  FROM  TBLseller WHERE  scode=?"
        cmd.Connection = cnn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@scode", TxtCoded.Text)
        ' The count of deleted rows is discarded. The message and the clearing below follow any
        ' statement that runs without error.
        cmd.ExecuteNonQuery()
        cnn.Close()
        MsgBox("OK DELETE")
        TxtCoded.Text = ""
        TxtNamed.Text = ""
        TxtFamd.Text = ""
    End Sub

    ''' <summary>
    ''' Does the same lookup as BtnSerch, with the same Val handling of the typed code, but fills
    ''' the edit boxes and records the key for BtnOkv.
    ''' </summary>
    Private Sub BtnSerchv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerchv.Click
        Dim cnn As New OleDbConnection
        Dim cmd As New OleDbCommand
        cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cnn.Open()

        TxtCodev.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری"))
        Dim sql As String
        sql = "SELECT *FROM  TBLseller WHERE scode=?"
        cmd.Connection = cnn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@scode", TxtCodev.Text)
        Dim dr As OleDbDataReader
        dr = cmd.ExecuteReader
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
        Else
            dr.Read()
            TxtCodev.Text = dr("scode")
            TxtNamev.Text = dr("sname") & ""
            TxtFamv.Text = dr("sfam") & ""
        End If
        ' oldscode takes the loaded code, or "" when nothing matched. Example: the search finds 7,
        ' the user changes the code box to 9 and saves, and BtnOkv runs SET Scode=9 with WHERE
        ' Scode=7.
        oldscode = TxtCodev.Text
        cnn.Close()

    End Sub

    Private Sub BtnOkv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkv.Click
        Dim cnn As New OleDbConnection
        Try
            cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cnn.Open()
            Dim cmd As New OleDbCommand
            Dim sql As String
            ' OleDb ignores parameter names and binds each ? marker by position. The four
            ' parameters must be added in marker order: new code, name, family name, then the
            ' WHERE code. The new code comes from TxtCodev and the WHERE code is that of the seller
            ' last loaded, so a changed code is stored on that row. With none loaded, the row
            ' updated is the one whose code is in the box.
            sql = "Update  Tblseller  SET Scode =?,Sname=?, Sfam=?  WHERE Scode=?"
            cmd.Connection = cnn
            cmd.CommandText = sql
            cmd.Parameters.AddWithValue("@newscode", TxtCodev.Text)
            cmd.Parameters.AddWithValue("@sname", TxtNamev.Text)
            cmd.Parameters.AddWithValue("@sfam", TxtFamv.Text)
            ' oldscode starts as Nothing, which the VB = operator treats as equal to "". So before
            ' any load, this also falls back to the box code.
            cmd.Parameters.AddWithValue("@scode", If(oldscode = "", TxtCodev.Text, oldscode))
            cmd.ExecuteNonQuery()
            cnn.Close()
            ' Cleared only after a successful update. After a failure it keeps the loaded code, so
            ' a retry still targets the same row.
            oldscode = ""
            MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
        Catch ex As Exception
            cnn.Close()
            MsgBox("مشخصات را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات فروشنده")
        End Try
    End Sub

    ''' <summary>
    ''' Enter fires whenever focus moves into the page, so the grid is refilled from a fresh DataSet
    ''' each time and shows changes made on the other tabs. Fill opens the closed connection itself
    ''' and closes it again when done.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Dim c As OleDbConnection
        Dim d As OleDbDataAdapter
        Dim ds As DataSet
        c = New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        d = New OleDbDataAdapter("SELECT   * from TBLseller ", c)
        ds = New DataSet()
        d.Fill(ds, "TBLseller")
        Me.DataGridView1.DataSource = ds
        DataGridView1.DataMember = "TBLseller"
        c.Close()
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' The same refill for DataGridView4, whose clicks feed the edit boxes.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        Dim c As OleDbConnection
        Dim d As OleDbDataAdapter
        Dim ds As DataSet
        c = New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        d = New OleDbDataAdapter("SELECT   * from TBLseller ", c)
        ds = New DataSet()
        d.Fill(ds, "TBLseller")
        Me.DataGridView4.DataSource = ds
        DataGridView4.DataMember = "TBLseller"
        c.Close()
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' The same refill for DataGridView5, whose clicks feed the delete boxes.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        Dim c As OleDbConnection
        Dim d As OleDbDataAdapter
        Dim ds As DataSet
        c = New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        d = New OleDbDataAdapter("SELECT   * from TBLseller ", c)
        ds = New DataSet()
        d.Fill(ds, "TBLseller")
        Me.DataGridView5.DataSource = ds
        DataGridView5.DataMember = "TBLseller"
        c.Close()
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick
        Dim scode As String
        ' Column 0 is the scode column, first in the designer's AddRange. CellContentClick fires
        ' only when the text in a cell is clicked, not the empty part of the cell. A click on the
        ' header or on the blank new-row line loads nothing.
        If e.RowIndex < 0 OrElse DataGridView4.Rows(e.RowIndex).IsNewRow Then Exit Sub
        scode = DataGridView4.Item(0, e.RowIndex).Value

        ' The row is fetched again by code rather than copied from the grid, because the grid
        ' holds the table as it was when the page was last entered.
        Dim cnn As New OleDbConnection
        Dim cmd As New OleDbCommand
        cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cnn.Open()

        Dim sql As String
        sql = "SELECT *FROM  TBLseller WHERE scode=?"
        cmd.Connection = cnn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@scode", scode)
        Dim dr As OleDbDataReader
        dr = cmd.ExecuteReader
        ' A row deleted since that refill is no longer found. It lands here and leaves oldscode
        ' empty.
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodev.Text = ""
            TxtNamev.Text = ""
            TxtFamv.Text = ""
        Else
            dr.Read()
            TxtCodev.Text = dr("scode")
            TxtNamev.Text = dr("sname") & ""
            TxtFamv.Text = dr("sfam") & ""
        End If
        ' Same key rule as in BtnSerchv: the loaded code, or "" after no match.
        oldscode = TxtCodev.Text
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Mirrors the DataGridView4 handler but fills the delete boxes and leaves oldscode alone,
    ''' since BtnDel keys on TxtCoded directly.
    ''' </summary>
    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick
        Dim scode As String
        ' Same guard as in DataGridView4: clicks on the header or the new-row line load nothing.
        If e.RowIndex < 0 OrElse DataGridView5.Rows(e.RowIndex).IsNewRow Then Exit Sub
        scode = DataGridView5.Item(0, e.RowIndex).Value

        Dim cnn As New OleDbConnection
        Dim cmd As New OleDbCommand
        cnn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cnn.Open()

        Dim sql As String
        sql = "SELECT *FROM  TBLseller WHERE scode=?"
        cmd.Connection = cnn
        cmd.CommandText = sql
        cmd.Parameters.AddWithValue("@scode", scode)
        Dim dr As OleDbDataReader
        dr = cmd.ExecuteReader
        If dr.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCoded.Text = ""
            TxtNamed.Text = ""
            TxtFamd.Text = ""
        Else
            dr.Read()
            TxtCoded.Text = dr("scode")
            TxtNamed.Text = dr("sname") & ""
            TxtFamd.Text = dr("sfam") & ""
        End If
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Clicks in DataGridView1 do nothing; that grid only lists the table.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class

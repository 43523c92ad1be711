' Adds, edits and deletes rows of the TblGROV table in the Access file cdcloob.mdb, through a
' tabbed form. Each handler opens its own Jet OLE DB connection, runs one command with ?
' parameters and closes the connection, so no connection is held between events. Entering a tab
' reloads that tab's grid with every row. Clicking a grid row or using a search button reads one
' record by code into that tab's text boxes. The only state shared between handlers is oldgcode,
' which the edit-tab loaders set and a successful edit save clears.
Imports System.Data.OleDb
Public Class FrmGrov

    ' The code of the deposit item last loaded on the edit tab, which the edit keys on.
    Private oldgcode As String

    ''' <summary>
    ''' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the caller.
    ''' The two other cancel buttons do exactly the same.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancelE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelE.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancelD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelD.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Inserts the code and name typed on the form as a new row. The values go in as text, and any
    ''' conversion to the column types is left to Jet.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Dim Connection As New OleDbConnection
        Try
            Dim s, s1 As String
            Dim cm As OleDbCommand
            s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            Connection.ConnectionString = s1
            Connection.Open()
            cm = New OleDbCommand
            ' OLE DB matches the ? marks by position, so the two AddWithValue calls must stay in
            ' this order.
            s = "INSERT INTO TblGROV(Gcode,Gname)VALUES(?,?)"
            cm.Connection = Connection
            cm.CommandText = s
            cm.Parameters.AddWithValue("@Gcode", TxtCode.Text)
            cm.Parameters.AddWithValue("@Gname", TxtName.Text)
            cm.ExecuteNonQuery()
            Connection.Close()

            MsgBox("اطلاعات ثبت شد")
            ' The boxes are cleared only after a successful insert. On failure the Catch leaves
            ' the typed text in place so it can be corrected.
            TxtCode.Text = ""
            TxtName.Text = ""
        Catch ex As Exception
            Connection.Close()
            ' Every exception from opening, inserting or converting shows this same message,
            ' followed by the real cause.
            MsgBox("مشخصات را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات گرو")
        End Try
    End Sub
 
    ''' <summary>
    ''' On Enter, looks up the typed code before a name is entered. A new code moves focus to the
    ''' name box. An existing code shows the duplicate message and leaves focus on the code box.
    ''' BtnOk does not repeat this check.
    ''' </summary>
    Private Sub TxtCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCode.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim Connection As New OleDbConnection
            Dim s, s1 As String
            Dim cm As OleDbCommand
            s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            Connection.ConnectionString = s1
            Connection.Open()
            cm = New OleDbCommand
            s = "SELECT *FROM  TblGROV WHERE gcode=?"
            cm.Connection = Connection
            cm.CommandText = s
            cm.Parameters.AddWithValue("@gcode", TxtCode.Text)
            Dim d As OleDbDataReader
            d = cm.ExecuteReader
            ' HasRows is enough here because only the existence of a matching row matters. The
            ' reader is never read.
            If d.HasRows = False Then
                TxtName.Select()

            Else : MsgBox("کد گرو تکراری می باشد", MsgBoxStyle.SystemModal, "کد گرو")
            End If
            Connection.Close()
        End If
    End Sub

    Private Sub TxtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtName.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOk.Select()
        End If
    End Sub

    Private Sub TxtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtName.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Starts with the caret in the code box, so typing a code and pressing Enter runs the lookup
    ''' in TxtCode_KeyDown.
    ''' </summary>
    Private Sub FrmGrov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtCode.Select()
    End Sub
 
    Private Sub BtnOkE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkE.Click
        Dim Connection As New OleDbConnection
        Try
            Dim s, s1 As String
            Dim cm As OleDbCommand
            s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            Connection.ConnectionString = s1
            Connection.Open()
            cm = New OleDbCommand
            ' The placeholders are positional in OLE DB, so the three parameters must be added in
            ' the order of the ? marks. Their names are ignored. The new value is taken from
            ' TxtCodeE and the WHERE value is the code last loaded, or TxtCodeE with none loaded.
            s = "Update  TblGROV  SET Gcode =?,gname=? WHERE gcode=?"
            cm.Connection = Connection
            cm.CommandText = s
            cm.Parameters.AddWithValue("@Gcode", TxtCodeE.Text)
            cm.Parameters.AddWithValue("@gname", TxtNameE.Text)
            ' Worked case: a record with code 5 is loaded and the code box is changed to 7. The
            ' command then sets Gcode to 7 WHERE gcode is 5, so the code itself can be renamed.
            ' With nothing loaded, VB treats the Nothing or empty oldgcode as "". The box value is
            ' then used on both sides, and only the name changes.
            cm.Parameters.AddWithValue("@gcodeWhere", If(oldgcode = "", TxtCodeE.Text, oldgcode))
            cm.ExecuteNonQuery()
            Connection.Close()
            ' Cleared only on success. After a failure, oldgcode keeps the loaded code, so a retry
            ' still targets the same row.
            oldgcode = ""

            MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
        Catch ex As Exception
            Connection.Close()
            MsgBox("مشخصات را کامل وارد کنید " & vbCrLf & ex.Message, MsgBoxStyle.SystemModal, "مشخصات گرو")
        End Try
    End Sub

    ''' <summary>
    ''' Loads one record into the edit tab by a code asked for in an input box, and records that
    ''' code in oldgcode for BtnOkE.
    ''' </summary>
    Private Sub BtnSerch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerch.Click
        Dim Connection As New OleDbConnection
        Dim s, s1 As String
        Dim cm As OleDbCommand
        Dim d As OleDbDataReader
        s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Connection.ConnectionString = s1
        Connection.Open()
        cm = New OleDbCommand
        ' Val keeps only the leading number. "12ab" becomes 12, and an empty or cancelled box
        ' becomes 0, so the query always receives numeric text.
        TxtCodeE.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری"))
        s = "SELECT *FROM  TblGROV WHERE gcode=?"
        cm.Connection = Connection
        cm.CommandText = s
        cm.Parameters.AddWithValue("@gcode", TxtCodeE.Text)
        d = cm.ExecuteReader
        If d.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
        Else
            d.Read()
            ' Concatenating with "" turns a null gname into empty text. The code column has no
            ' such guard.
            TxtCodeE.Text = d("gcode")
            TxtNameE.Text = d("gname") & ""

        End If
        ' When nothing was found, the box was cleared just above, so oldgcode becomes "". The next
        ' save then falls back to the typed code.
        oldgcode = TxtCodeE.Text
        Connection.Close()

    End Sub

    ''' <summary>
    ''' Same lookup as BtnSerch_Click but filling the delete tab's boxes. It leaves oldgcode
    ''' untouched because deletes key on TxtCodeD directly.
    ''' </summary>
    Private Sub BtnSerchD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSerchD.Click
        Dim Connection As New OleDbConnection
        Dim s, s1 As String
        Dim cm As OleDbCommand
        Dim d As OleDbDataReader
        s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Connection.ConnectionString = s1
        Connection.Open()
        cm = New OleDbCommand
        TxtCodeD.Text = Val(InputBox("کد مشتری را وارد کنید ", "جستجو برای کد مشتری"))
        s = "SELECT *FROM  TblGROV WHERE gcode=?"
        cm.Connection = Connection
        cm.CommandText = s
        cm.Parameters.AddWithValue("@gcode", TxtCodeD.Text)
        d = cm.ExecuteReader
        If d.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeD.Text = ""
            TxtNameD.Text = ""
        Else
            d.Read()
            TxtCodeD.Text = d("gcode")
            TxtNameD.Text = d("gname") & ""

        End If
        Connection.Close()

    End Sub

    ''' <summary>
    ''' Deletes the row whose code is in TxtCodeD, after a Yes/No confirmation.
    ''' </summary>
    Private Sub BtnOkD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOkD.Click
        Dim Connection As New OleDbConnection
        Dim s, s1 As String
        Dim cm As OleDbCommand
        Dim r As MsgBoxResult
        r = MsgBox("ARE YOU SURE DELETE RECORD?", MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal, "DELETE")
        ' Answering No returns before any connection is opened, so nothing is touched.
        If r = MsgBoxResult.No Then Exit Sub

        s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Connection.ConnectionString = s1
        Connection.Open()
        cm = New OleDbCommand
        s = "DELETE  FROM  TBLgrov WHERE  gcode=?"
        cm.Connection = Connection
        cm.CommandText = s
        ' The key is whatever TxtCodeD holds when the button is pressed. It is filled by
        ' BtnSerchD_Click or a click in DataGridView3.
        cm.Parameters.AddWithValue("@gcode", TxtCodeD.Text)
        cm.ExecuteNonQuery()
        Connection.Close()
        MsgBox("OK DELETE")
        TxtCodeD.Text = ""
        TxtNameD.Text = ""

    End Sub

    Private Sub TxtCodeE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCodeE.KeyDown
        If e.KeyCode = Keys.Enter Then
            TxtNameE.Select()

        End If
    End Sub

    Private Sub TxtCodeE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCodeE.TextChanged

    End Sub

    Private Sub TxtNameE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNameE.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnOkE.Select()
        End If
    End Sub

    Private Sub TxtNameE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNameE.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Rebuilds this grid from a fresh DataSet every time the tab is entered. Rows added, edited or
    ''' deleted on other tabs therefore appear here. Fill opens and closes the connection on its
    ''' own. TabPage2 and TabPage3 repeat this for their own grids.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter

        Dim Connection As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim cm As New OleDbDataAdapter("SELECT   * from TBLgrov ", Connection)
        Dim ds As New DataSet

        cm.Fill(ds, "TBLgrov")
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "TBLgrov"
        Connection.Close()

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        Dim Connection As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim cm As New OleDbDataAdapter("SELECT   * from TBLgrov ", Connection)
        Dim ds As New DataSet

        cm.Fill(ds, "TBLgrov")
        DataGridView2.DataSource = ds
        DataGridView2.DataMember = "TBLgrov"
        Connection.Close()

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter

        Dim Connection As New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim cm As New OleDbDataAdapter("SELECT   * from TBLgrov ", Connection)
        Dim ds As New DataSet

        cm.Fill(ds, "TBLgrov")
        DataGridView3.DataSource = ds
        DataGridView3.DataMember = "TBLgrov"
        Connection.Close()

    End Sub

    ''' <summary>
    ''' Loads the clicked row of the edit-tab grid into the edit boxes. It rereads the record from
    ''' the database by its code instead of copying the grid cells, so it shows the current stored
    ''' values.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

        ' Column 0 is the code column because of the order in the designer's AddRange. If the
        ' columns are reordered, this index must change too. A click on the header or on the
        ' blank new-row line loads nothing.
        If e.RowIndex < 0 OrElse DataGridView2.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Dim gcode As String = DataGridView2.Item(0, e.RowIndex).Value

        Dim Connection As New OleDbConnection
        Dim s, s1 As String
        Dim cm As OleDbCommand
        Dim d As OleDbDataReader
        s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Connection.ConnectionString = s1
        Connection.Open()
        cm = New OleDbCommand
        s = "SELECT *FROM  TBLgrov WHERE gcode=?"
        cm.Connection = Connection
        cm.CommandText = s
        cm.Parameters.AddWithValue("@gcode", gcode)
        d = cm.ExecuteReader
        If d.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeE.Text = ""
            TxtNameE.Text = ""
        Else
            d.Read()
            TxtCodeE.Text = d("gcode")
            TxtNameE.Text = d("gname") & ""
        End If
        ' As in BtnSerch_Click, this makes the clicked row's code the WHERE key for the next edit
        ' save. A miss sets it to "".
        oldgcode = TxtCodeE.Text
        Connection.Close()
    End Sub

    ''' <summary>
    ''' Delete-tab version of the handler above. It fills TxtCodeD and TxtNameD, which BtnOkD_Click
    ''' then uses, and does not touch oldgcode.
    ''' </summary>
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        If e.RowIndex < 0 OrElse DataGridView3.Rows(e.RowIndex).IsNewRow Then Exit Sub
        Dim gcode As String = DataGridView3.Item(0, e.RowIndex).Value

        Dim Connection As New OleDbConnection
        Dim s, s1 As String
        Dim cm As OleDbCommand
        Dim d As OleDbDataReader
        s1 = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Connection.ConnectionString = s1
        Connection.Open()
        cm = New OleDbCommand
        s = "SELECT *FROM  TBLgrov WHERE gcode=?"
        cm.Connection = Connection
        cm.CommandText = s
        cm.Parameters.AddWithValue("@gcode", gcode)
        d = cm.ExecuteReader
        If d.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.SystemModal, "جستجو")
            TxtCodeD.Text = ""
            TxtNameD.Text = ""
        Else
            d.Read()
            TxtCodeD.Text = d("gcode")
            TxtNameD.Text = d("gname") & ""
        End If
        Connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class

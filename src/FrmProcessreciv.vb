' Shows and edits rows of TblProcess in the Jet database cdcloob.mdb, and keeps the matching
' TBLfilme row's fcount in step. Button2 looks up one row by id and fills the detail boxes, txtid
' and txtm. Button1 writes those boxes back by id and stores txtm plus Txtcount as the new fcount,
' so it depends on Button2 having run first. Button4 deletes the row whose id is in txtid. The
' grid lists every row on load and narrows to a pname prefix as TxtNamep changes. Each handler
' opens and closes its own connection.
Imports System.Data.OleDb
Public Class FrmProcessreciv
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Cn As OleDbConnection = New OleDbConnection
        Dim strc As String = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        Cn.ConnectionString = strc
        Cn.Open()

        Dim cmd As OleDbCommand = New OleDbCommand
        Dim sqlstr As String
        Dim dar As OleDbDataReader
        ' Val reads the leading number of the input, so "12abc" gives 12 and text with no digits
        ' gives 0; that number is then placed into the query.
        txtid.Text = Val(InputBox("کد  را وارد کنید ", "جستجو برای کد "))
        sqlstr = "SELECT *FROM  TblProcess WHERE id=" & txtid.Text
        cmd.Connection = Cn
        cmd.CommandText = sqlstr
        dar = cmd.ExecuteReader
        ' When nothing matches, txtid keeps the searched value, and the date boxes, check box,
        ' Txtcount and txtm keep what they showed before.
        If dar.HasRows = False Then
            MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.OkOnly + MsgBoxStyle.SystemModal, "جستجو")

            Txtcode.Text = ""
            TxtNamef.Text = ""
            TxtNamep.Text = ""
            TxtGrove.Text = ""
            TxtPay.Text = ""


        Else
            dar.Read()
            Txtcode.Text = dar.Item("fcode") & ""
            TxtNamef.Text = dar.Item("fname") & ""
            TxtNamep.Text = dar.Item("pname") & ""
            TxtGrove.Text = dar.Item("GNAME") & ""
            TxtPay.Text = dar.Item("PAY") & ""
            txtid.Text = dar.Item("id")
            Dim sp As String
            ' daterasiv is split by fixed positions as YYYY/MM/DD: characters 1-4 go to TextBox6,
            ' 6-7 to TextBox5 and 9-10 to TextBox4, which skips the separators at 5 and 8.
            sp = dar.Item("daterasiv") & ""
            TextBox6.Text = Mid(sp, 1, 4)
            TextBox5.Text = Mid(sp, 6, 2)
            TextBox4.Text = Mid(sp, 9, 2)
            ' rasid is read as a Boolean for the check box; an empty one leaves it unchecked.
            CheckBox1.Checked = True.Equals(dar.Item("rasid"))
            Txtcount.Text = dar.Item("fcount") & ""

            ' A separate connection is used for this query while the reader on Cn is still open.
            Dim Cn1 As OleDbConnection = New OleDbConnection
            Dim strc1 As String = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            Cn1.ConnectionString = strc1
            Cn1.Open()

            Dim cmd1 As OleDbCommand = New OleDbCommand
            Dim sqlstr1 As String
            Dim dar1 As OleDbDataReader
            sqlstr1 = "SELECT *FROM  TBLfilme WHERE fcode=?"
            ' The fcode was just read into Txtcode from the TblProcess row, so this finds the
            ' TBLfilme row that the process row belongs to.
            cmd1.Parameters.AddWithValue("?", Txtcode.Text)
            cmd1.Connection = Cn1
            cmd1.CommandText = sqlstr1
            dar1 = cmd1.ExecuteReader
            If dar1.HasRows = False Then
                MsgBox("رکورد مورد نظر یافت نشد ", MsgBoxStyle.OkOnly + MsgBoxStyle.SystemModal, "جستجو")


            Else
                dar1.Read()
                ' txtm holds the stored fcount that Button1 adds Txtcount to; if no row matches,
                ' txtm keeps its previous value.
                txtm.Text = dar1.Item("fcount") & ""

            End If
            Cn1.Close()
        End If
        Cn.Close()
    End Sub

    Private Sub FrmProcessreciv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cn As OleDbConnection = New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim da As OleDbDataAdapter
        ' This column list includes id, which the pname filter query leaves out.
        da = New OleDbDataAdapter("SELECT   id,pcode,FCODE,FNAME,PNAME,PAY,RASID,DATERASIV,GNAME from TblProcess ", Cn)

        Dim ds As DataSet
        ds = New DataSet
        da.Fill(ds, "TblProcess")
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "TblProcess"
        TextBox6.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Setting DialogResult closes the form when it was opened with ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cn As OleDbConnection
        cn = New OleDbConnection
        Try
            ' The new stock is the previous fcount plus this row's count. For example, 5 and 3
            ' give 8, and an empty box counts as 0. The Catch block subtracts it again if a later
            ' step throws.
            txtm.Text = Val(txtm.Text) + Val(Txtcount.Text)
            Dim s1 As String
            ' This rebuilds the date in the same year/month/day slash layout that Button2 split it
            ' from.
            s1 = TextBox6.Text + "/" + TextBox5.Text + "/" + TextBox4.Text

            Dim strc As String = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
            cn.ConnectionString = strc
            cn.Open()

            Dim cmd As OleDbCommand = New OleDbCommand
            Dim varsqlstr As String
            ' fcode and id go in without quotes, so they are treated as numbers. CheckBox1.Checked
            ' is written as the text True or False.
            varsqlstr = "Update  TblProcess  SET fcode =" + Txtcode.Text + ",fname='" + TxtNamef.Text + "'," + " Pname='" + TxtNamep.Text + "',gname='" + TxtGrove.Text + "',pay='" + TxtPay.Text + "'," + " rasid=" & CheckBox1.Checked & ",daterasiv='" + s1 + "'  WHERE id=" + txtid.Text
            cmd.Connection = cn
            cmd.CommandText = varsqlstr
            cmd.ExecuteNonQuery()
            ' The same command is reused. Its parameters are added only now, in the order of the ?
            ' marks (fcount first, then fcode), because OleDb binds them by position.
            varsqlstr = "update tblfilme set fcount=? where fcode= ?"
            cmd.Parameters.AddWithValue("?", txtm.Text)
            cmd.Parameters.AddWithValue("?", Txtcode.Text)

            cmd.Connection = cn
            cmd.CommandText = varsqlstr

            cmd.ExecuteNonQuery()
            cn.Close()

            MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.OkOnly + MsgBoxStyle.SystemModal, "ویرایش")

            ' txtid, txtm, Txtcount and the date boxes are not cleared, so a second click adds
            ' Txtcount to txtm again.
            Txtcode.Text = ""
            TxtGrove.Text = ""
            TxtNamef.Text = ""
            TxtNamep.Text = ""
            TxtPay.Text = ""

            CheckBox1.Checked = False

            ' Refresh only repaints the grid; its DataSet is not refilled here.
            DataGridView1.Refresh()

        Catch ex As Exception
            cn.Close()
            ' The stock was raised above but not stored.
            txtm.Text = Val(txtm.Text) - Val(Txtcount.Text)
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.SystemModal, "ویرایش")
        End Try
    End Sub

    Private Sub TxtNamep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNamep.TextChanged
        Dim Cn As OleDbConnection = New OleDbConnection(" provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb ")
        Dim da As OleDbDataAdapter
        da = New OleDbDataAdapter("SELECT   fcode,fname,pname,pay,rasid,daterasiv,gname,pcode from  TblProcess  where pname like ?", Cn)
        ' The appended % makes this a prefix match; an empty TxtNamep becomes "%", which matches
        ' every non-null pname.
        da.SelectCommand.Parameters.AddWithValue("?", TxtNamep.Text & "%")

        Dim ds As DataSet
        ds = New DataSet
        da.Fill(ds, "TblProcess")
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "TblProcess"
        Cn.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim answer As MsgBoxResult
        ' Only No returns early; any other answer goes on to the delete.
        answer = MsgBox("ARE YOU SURE DELET RECORD?", MsgBoxStyle.YesNo + MsgBoxStyle.SystemModal, "DELETE")
        If answer = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cn As OleDbConnection
        cn = New OleDbConnection
        Dim strc As String = "provider=microsoft.jet.oledb.4.0;data source=cdcloob.mdb"
        cn.ConnectionString = strc
        cn.Open()

        Dim cmd As OleDbCommand = New OleDbCommand
        Dim varsqlstr As String
        varsqlstr = "DELETE  FROM  TblProcess WHERE  id=?"
        ' Val turns an empty txtid into 0.
        cmd.Parameters.AddWithValue("?", Val(txtid.Text))

        cmd.Connection = cn
        cmd.CommandText = varsqlstr

        cmd.ExecuteNonQuery()
        cn.Close()
        MsgBox("OK DELETE")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class

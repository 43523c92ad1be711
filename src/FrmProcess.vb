' Records a film rental. On load, the form fills code lists for people, films, sellers and the
' TblGrov table. Choosing a code looks up its name, and typing a count keeps the film's stock in
' TBLfilme in step with it. BtnOk then inserts the whole rental into TblProcess. Each handler
' opens its own connection to cdcloob.mdb through the Jet OLE DB provider. Picking a film sets the
' stock field. Every edit of the count subtracts from that stock, and saving moves the stock
' forward to the reduced value.
Imports System.Data.OleDb
Public Class FrmProcess

    ' The picked film's stock before this rental's count, as loaded and after each save.
    Private stock As String

    ''' <summary>
    ''' Setting DialogResult hides a form shown with ShowDialog and hands OK back to the caller.
    ''' Nothing is written here: rows change only through BtnOk and the count box.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Fills the four code lists in turn, each from its own query and connection, and each
    ''' connection is closed before the next opens. Items are appended, so an empty table leaves its
    ''' list empty rather than failing.
    ''' </summary>
    Private Sub FrmProcess_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand
        Dim objDataReader As OleDbDataReader
        Dim strSQL As String
        Dim strConnection As String = "provider=microsoft.jet.oledb.4.0;" & _
                "data source=cdcloob.mdb"
        objConnect.ConnectionString = strConnection
        objConnect.Open()
        objcommand = New OleDbCommand
        strSQL = "SELECT * FROM  TBLperson"
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objDataReader = objcommand.ExecuteReader
        If objDataReader.HasRows = True Then
            Do While objDataReader.Read
                ' Only the code column is listed. The matching SelectedIndexChanged handler
                ' fetches the name once a code is picked.
                CmbPerson.Items.Add(objDataReader("pcode"))
            Loop
        End If
        objConnect.Close()
        Dim objConnect1 As New OleDbConnection
        Dim objcommand1 As OleDbCommand
        Dim objDataReader1 As OleDbDataReader
        Dim strSQL1 As String
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                "data source=cdcloob.mdb"
        objConnect1.ConnectionString = strConnection1
        objConnect1.Open()
        objcommand1 = New OleDbCommand
        strSQL1 = "SELECT * FROM  TBLfilme"
        objcommand1.Connection = objConnect1
        objcommand1.CommandText = strSQL1
        objDataReader1 = objcommand1.ExecuteReader
        If objDataReader1.HasRows = True Then
            Do While objDataReader1.Read
                CmbFilme.Items.Add(objDataReader1("fcode"))
            Loop
        End If
        objConnect1.Close()
        Dim strConnection2 As String = "provider=microsoft.jet.oledb.4.0;" & _
                 "data source=cdcloob.mdb"
        Dim objConnect2 As New OleDbConnection
        Dim objcommand2 As OleDbCommand
        Dim objDataReader2 As OleDbDataReader
        Dim strSQL2 As String
        objConnect2.ConnectionString = strConnection2
        objConnect2.Open()

        objcommand2 = New OleDbCommand
        strSQL2 = "SELECT * FROM  TBLseller"
        objcommand2.Connection = objConnect2
        objcommand2.CommandText = strSQL2
        objDataReader2 = objcommand2.ExecuteReader
        If objDataReader2.HasRows = True Then
            Do While objDataReader2.Read
                CmbSeller.Items.Add(objDataReader2("scode"))

            Loop
        End If
        objConnect2.Close()
        Dim strConnection3 As String = "provider=microsoft.jet.oledb.4.0;" & _
            "data source=cdcloob.mdb"
        Dim objConnect3 As New OleDbConnection
        Dim objcommand3 As OleDbCommand
        Dim objDataReader3 As OleDbDataReader
        Dim strSQL3 As String
        objConnect3.ConnectionString = strConnection3
        objConnect3.Open()
        objcommand3 = New OleDbCommand
        strSQL3 = "SELECT * FROM  TblGrov"
        objcommand3.Connection = objConnect3
        objcommand3.CommandText = strSQL3
        objDataReader3 = objcommand3.ExecuteReader
        If objDataReader3.HasRows = True Then
            Do While objDataReader3.Read
                CmbGrove.Items.Add(objDataReader3("GCODE"))

            Loop
        End If
        objConnect3.Close()


    End Sub

    ''' <summary>
    ''' Shows the chosen person's first and last name joined by a space, so pname A and pfam B give
    ''' "A B". If no row matches the typed code, Txtperson keeps its previous text.
    ''' </summary>
    Private Sub CmbPerson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPerson.SelectedIndexChanged
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                    "data source=cdcloob.mdb"

        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand
        Dim objDataReader As OleDbDataReader
        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()

        objcommand = New OleDbCommand
        strSQL = "SELECT * FROM  TBLperson where pcode= ?"
        ' OleDb binds ? placeholders by position, not by the name given here. The order of
        ' AddWithValue calls must therefore follow the order of ? marks in the SQL.
        objcommand.Parameters.AddWithValue("?", CmbPerson.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objDataReader = objcommand.ExecuteReader
        If objDataReader.HasRows = True Then
            objDataReader.Read()

            ' A null pname or pfam counts as empty.
            Dim name As String = objDataReader("pname") & ""
            Dim lastName As String = objDataReader("pfam") & ""
            Me.Txtperson.Text = name & " " & lastName
        End If
        objConnect.Close()

    End Sub
    ''' <summary>
    ''' Enter moves focus forward through the entry fields: seller box to grove code here, grove box
    ''' to count, and count to pay.
    ''' </summary>
    Private Sub TxtSeller_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSeller.KeyDown
        If e.KeyCode = Keys.Enter Then
            CmbGrove.Select()
        End If
    End Sub
    Private Sub TxtGrove_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtGrove.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.TxtCount.Select()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the count with Enter saves nothing. The stock was already written by
    ''' TxtCount_TextChanged on each edit.
    ''' </summary>
    Private Sub TxtCount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCount.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            TxtPay.Select()
        End If
    End Sub
    ''' <summary>
    ''' Builds two date strings, inserts one TblProcess row from the form's fields, then clears most
    ''' inputs for the next entry.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        ' Joins the boxes as typed, in box order 1, 2, 3, with no checking, so 5, 6, 7 gives
        ' "5/6/7" and empty boxes give "//".
        Dim Datego As String = Me.TextBox1.Text + "/" + Me.TextBox2.Text + "/" + Me.TextBox3.Text
        ' Uses the boxes in reverse order, TextBox6, TextBox5, TextBox4, so values 5, 6, 7 typed
        ' there in that order give "5/6/7".
        Dim Daterasiv As String = Me.TextBox6.Text + "/" + Me.TextBox5.Text + "/" + Me.TextBox4.Text
        Dim Connection As New OleDbConnection
        Dim Sql As String
        Dim Command As OleDbCommand
        Dim strConnection As String = "provider=microsoft.jet.oledb.4.0;" & "data source=cdcloob.mdb"
        Connection.ConnectionString = strConnection
        Connection.Open()
        Command = New OleDbCommand
        Sql = "INSERT INTO" & " " & "TblProcess (" & "fcode," _
            & "fname," _
            & "pcode," _
            & "pname," _
            & "scode," _
            & "sname," _
            & "fcount," _
            & "pay," _
            & "gcode," _
            & "gname," _
            & "rasid," _
            & "datego," _
            & "daterasiv)" _
            & " values" & " " & "(?,?,?,?,?,?,?,?,?,?,?,?,?)"
        ' Thirteen values in the same order as the thirteen column names above. Adding or moving a
        ' column means moving its AddWithValue to the same position.
        Command.Parameters.AddWithValue("?", Me.CmbFilme.Text)
        Command.Parameters.AddWithValue("?", Me.TxtFilme.Text)
        Command.Parameters.AddWithValue("?", Me.CmbPerson.Text)
        Command.Parameters.AddWithValue("?", Me.Txtperson.Text)
        Command.Parameters.AddWithValue("?", Me.CmbSeller.Text)
        Command.Parameters.AddWithValue("?", Me.TxtSeller.Text)
        Command.Parameters.AddWithValue("?", Me.TxtCount.Text)
        Command.Parameters.AddWithValue("?", Me.TxtPay.Text)
        Command.Parameters.AddWithValue("?", Me.CmbGrove.Text)
        Command.Parameters.AddWithValue("?", Me.TxtGrove.Text)
        ' rasid receives the check box state as a Boolean, not as text.
        Command.Parameters.AddWithValue("?", CheckBox1.Checked)
        Command.Parameters.AddWithValue("?", Datego)
        Command.Parameters.AddWithValue("?", Daterasiv)
        Command.Connection = Connection
        Command.CommandText = Sql
        Command.ExecuteNonQuery()
        Connection.Close()
        ' Makes the reduced stock shown in Txtm the new baseline for later count edits on the same
        ' film. For example, stock 20 with count 3 shows 17; after saving, a new count of 2 gives
        ' 15.
        stock = Me.Txtm.Text
        MsgBox("اطلاعات ثبت شد")

        ' The film code, film name, count and stock boxes are left as they are. Because TxtCount
        ' is untouched, this clearing fires no stock update, and focus returns to the person code
        ' for the next rental.
        Me.CmbPerson.Text = ""
        Me.Txtperson.Text = ""
        Me.CmbSeller.Text = ""
        Me.TxtSeller.Text = ""
        Me.TxtPay.Text = ""
        Me.CmbGrove.Text = ""
        Me.TxtGrove.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        CmbPerson.Select()

    End Sub

    ''' <summary>
    ''' Same lookup as for people, joining sname and sfam with a space. An unmatched code leaves
    ''' TxtSeller unchanged.
    ''' </summary>
    Private Sub CmbSeller_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSeller.SelectedIndexChanged
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                   "data source=cdcloob.mdb"
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand
        Dim objDataReader As OleDbDataReader
        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()

        objcommand = New OleDbCommand
        strSQL = "SELECT * FROM  TBLseller where scode= ?"
        objcommand.Parameters.AddWithValue("?", CmbSeller.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objDataReader = objcommand.ExecuteReader
        If objDataReader.HasRows = True Then
            objDataReader.Read()

            Dim name As String = objDataReader("sname") & ""
            Dim lastName As String = objDataReader("sfam") & ""
            Me.TxtSeller.Text = name & " " & lastName
        End If
        objConnect.Close()


    End Sub

    ''' <summary>
    ''' Loads the film's name and its current fcount, and resets the stock baseline that count edits
    ''' subtract from. Because each count edit is already written to TBLfilme, picking the film
    ''' again reloads the already reduced stock.
    ''' </summary>
    Private Sub CmbFilme_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbFilme.SelectedIndexChanged
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                   "data source=cdcloob.mdb"
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand
        Dim objDataReader As OleDbDataReader
        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()

        objcommand = New OleDbCommand
        strSQL = "SELECT * FROM  TBLfilme where fcode= ?"
        objcommand.Parameters.AddWithValue("?", CmbFilme.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objDataReader = objcommand.ExecuteReader
        If objDataReader.HasRows = True Then
            objDataReader.Read()
            Me.TxtFilme.Text = objDataReader("fname") & ""
            Me.Txtm.Text = objDataReader("fcount") & ""
            stock = Me.Txtm.Text
        End If
        objConnect.Close()

    End Sub

    ''' <summary>
    ''' Shows only gname for the chosen code. An unmatched code leaves TxtGrove unchanged.
    ''' </summary>
    Private Sub CmbGrove_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbGrove.SelectedIndexChanged
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                         "data source=cdcloob.mdb"
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand
        Dim objDataReader As OleDbDataReader
        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()

        objcommand = New OleDbCommand
        strSQL = "SELECT * FROM  TblGrov where gcode= ?"
        objcommand.Parameters.AddWithValue("?", CmbGrove.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objDataReader = objcommand.ExecuteReader
        If objDataReader.HasRows = True Then
            objDataReader.Read()
            Me.TxtGrove.Text = objDataReader("gname") & ""
        End If
        objConnect.Close()
    End Sub

    ''' <summary>
    ''' This runs on every change to the text, not once per entry. Each time, it subtracts the whole
    ''' current count from the film's stock before this rental and saves the result. For example,
    ''' typing 1 then 2 into a stock of 20 gives 19, then 20 − 12 = 8.
    ''' </summary>
    Private Sub TxtCount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCount.TextChanged
        ' The connection is opened before the new stock is worked out, and the update runs even
        ' when the count box is empty.
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                         "data source=cdcloob.mdb"

        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand

        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()
        objcommand = New OleDbCommand
        ' Val counts an empty or non-numeric count, such as after deleting the last digit, as 0.
        Me.Txtm.Text = Val(stock) - Val(Me.TxtCount.Text)
        ' The WHERE clause uses CmbFilme.Text, so only rows whose fcode equals the picked film
        ' code change. Parameters go in the order fcount, then fcode.
        strSQL = "update tblfilme set fcount=? where fcode= ?"
        objcommand.Parameters.AddWithValue("?", Txtm.Text)
        objcommand.Parameters.AddWithValue("?", CmbFilme.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objcommand.ExecuteNonQuery()
        objConnect.Close()
        ' Shown after each update, so every keystroke in the count box brings up this system-modal
        ' message.
        MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")

        ' VB converts the text in Txtm to a number for this comparison. For example, stock 5 and
        ' count 7 give "-2", which turns the text red and shows the warning; a count of exactly 5
        ' gives 0 and warns too.
        If Me.Txtm.Text <= 0 Then
            Txtm.ForeColor = Color.Red
            MsgBox("فیلم با این کد موجودی ندارد")
        End If

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                         "data source=cdcloob.mdb"
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand

        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()
        objcommand = New OleDbCommand
        Me.Txtm.Text = Me.Txtm.Text - Me.TxtCount.Text
        strSQL = "update tblfilme set fcount=? "
        objcommand.Parameters.AddWithValue("?", Txtm.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objcommand.ExecuteNonQuery()
        MsgBox("اطلاعات ویرایش  شد", MsgBoxStyle.SystemModal, "ویرایش")
    End Sub
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strConnection1 As String = "provider=microsoft.jet.oledb.4.0;" & _
                               "data source=cdcloob.mdb"
        Dim objConnect As New OleDbConnection
        Dim objcommand As OleDbCommand

        Dim strSQL As String
        objConnect.ConnectionString = strConnection1
        objConnect.Open()
        objcommand = New OleDbCommand
        Me.Txtm.Text = Me.Txtm.Text - Me.TxtCount.Text
        strSQL = "update tblfilme set fcount=?, fname=? ,where fcode= ?"
        objcommand.Parameters.AddWithValue("?", Txtm.Text)
        objcommand.Parameters.AddWithValue("?", TxtFilme.Text)
        objcommand.Parameters.AddWithValue("?", CmbFilme.Text)
        objcommand.Connection = objConnect
        objcommand.CommandText = strSQL
        objcommand.ExecuteNonQuery()
    End Sub
End Class

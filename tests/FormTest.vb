Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

' The forms share one UI thread: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test does: it works in a fresh folder holding a database made from cdcloob.sql, shows
''' the real forms, and answers the dialogs that its clicks open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly home As String = Environment.CurrentDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly opened As New List(Of Form)

    ''' <summary>What the dialogs showed, in order: a message, an InputBox's prompt, or the name of a form.</summary>
    Protected ReadOnly Shown As New List(Of String)

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Exec(File.ReadAllText(Path.Combine(Path.GetDirectoryName(Me.GetType().Assembly.Location), "cdcloob.sql")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In opened
            f.Dispose()
        Next
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub

    Protected Sub Exec(ByVal sql As String)
        Using db As New SqliteConnection("Data Source=cdcloob.mdb")
            db.Open()
            Call New SqliteCommand(sql, db).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|".</summary>
    Protected Function Rows(ByVal sql As String) As List(Of String)
        Dim found As New List(Of String)
        Using db As New SqliteConnection("Data Source=cdcloob.mdb")
            db.Open()
            Dim reader As SqliteDataReader = New SqliteCommand(sql, db).ExecuteReader()
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                found.Add(String.Join("|", values))
            End While
        End Using
        Return found
    End Function

    Protected Function Open(Of T As {Form, New})() As T
        Dim f As New T
        opened.Add(f)
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The rows of data that a grid shows, each as its cells joined by "|". The row for a new entry
    ''' is left out, and so is the blank row that Mono's grid keeps from binding to the DataSet
    ''' before its DataMember is set.
    ''' </summary>
    Protected Shared Function Listed(ByVal grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.DataBoundItem IsNot Nothing).
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToList()
    End Function

    ''' <summary>Raises one of a control's events as the person's key or click would.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {args})
    End Sub

    Protected Shared Sub PressEnter(ByVal box As Control)
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Protected Shared Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer)
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    ''' <summary>
    ''' Runs a step that opens dialogs, and answers them from a timer that runs inside their modal
    ''' loop. A message box with one button is pressed; one with more takes the next reply, the
    ''' caption of its button; an InputBox takes the next reply as its text; a form of the program is
    ''' closed.
    ''' </summary>
    Protected Sub Answer(ByVal stepTaken As Action, ParamArray replies As String())
        Dim queue As New Queue(Of String)(replies)
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse Not f.Visible OrElse Not handled.Add(f) Then Continue For
                    Dim buttons = f.Controls.OfType(Of Button)().ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        Shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                        Dim reply As String = If(buttons.Count = 1, buttons(0).Text, queue.Dequeue())
                        buttons.First(Function(b) b.Text = reply).PerformClick()
                    ElseIf f.GetType() Is GetType(Form) Then
                        Shown.Add(f.Controls.OfType(Of Label)().Single().Text)
                        f.Controls.OfType(Of TextBox)().Single().Text = queue.Dequeue()
                        CType(f.AcceptButton, Button).PerformClick()
                    Else
                        Shown.Add(f.Name)
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            stepTaken()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(queue)
    End Sub

End Class

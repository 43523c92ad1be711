''' <summary>
''' Works as the program's menu. Each of its seven buttons builds a new form for one area and hands
''' it to Open. Open shows that form modally over this one and disposes it once it closes. Because
''' the form is modal, the menu takes no clicks while an area form is open.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' Each entry opens a new instance of its form, so that its Load runs again and shows current data.
    ''' </summary>
    Private Sub Open(ByVal frm As Form)
        frm.ShowDialog(Me)
        ' ShowDialog does not dispose a form when it closes, so without this each click would
        ' leave the old form's controls and handles alive.
        frm.Dispose()
    End Sub

    Private Sub BtnPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPerson.Click
        Open(New FrmPerson)
    End Sub

    Private Sub BtnFilm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFilm.Click
        Open(New FrmFilm)
    End Sub

    Private Sub BtnSeller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSeller.Click
        Open(New FrmSeller)
    End Sub

    Private Sub BtnGrov_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGrov.Click
        Open(New FrmGrov)
    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Open(New FrmProcess)
    End Sub

    Private Sub BtnProcessreciv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcessreciv.Click
        Open(New FrmProcessreciv)
    End Sub

    Private Sub BtnCd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCd.Click
        Open(New FrmCd)
    End Sub
End Class

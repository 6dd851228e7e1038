''' <summary>
''' The start window: each button opens its screen as a dialog. Key Injection stays disabled until
''' Add User enables it.
''' </summary>
Public Class Main

    ' The screens close with Me.Dispose(); under Mono that leaves this window disabled, so it is
    ' enabled again once the dialog returns.
    Private Sub ShowScreen(ByVal frm As Form)
        frm.ShowDialog()
        Me.Enabled = True
    End Sub

    Private Sub AddUserbtn_Click(sender As Object, e As EventArgs) Handles AddUserbtn.Click
        ShowScreen(New AddUser)
    End Sub

    Private Sub UserMgmtbtn_Click(sender As Object, e As EventArgs) Handles UserMgmtbtn.Click
        ShowScreen(New UserMgmt)
    End Sub

    Private Sub Logbtn_Click(sender As Object, e As EventArgs) Handles Logbtn.Click
        ShowScreen(New Log)
    End Sub

    Private Sub Aboutbtn_Click(sender As Object, e As EventArgs) Handles Aboutbtn.Click
        ShowScreen(New About)
    End Sub
End Class

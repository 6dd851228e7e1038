''' <summary>
''' Form whose okbtn_Click routine disposes the form itself; its Load handler does nothing.
''' </summary>
Public Class About

    Private Sub okbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
